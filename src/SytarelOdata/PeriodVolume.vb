Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.ComponentModel

Namespace SytarelOdata
    
    '''<summary>
    '''There are no comments for PeriodVolume in the schema.
    '''</summary>
    <EntitySetAttribute("PeriodVolumes")>  _
    Public Class PeriodVolume
        Inherits Object
        Implements INotifyPropertyChanged
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    End Class
End Namespace

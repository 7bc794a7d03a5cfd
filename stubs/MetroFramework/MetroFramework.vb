' Stand-in for the MetroModernUI control library (MetroFramework), which NuGet does not serve here.
' It holds only the forms, controls, style manager and enums that Form1.Designer.vb uses, built on
' plain Windows Forms controls; the Metro look is not drawn.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace MetroFramework

    Public Enum MetroColorStyle
        [Default]
        Silver
        Blue
    End Enum

    Public Enum MetroThemeStyle
        Light
    End Enum

End Namespace

Namespace MetroFramework.Forms

    Public Class MetroForm
        Inherits Form

        Public Property Style As MetroColorStyle = MetroColorStyle.Default
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroButton
        Inherits Button

        Public Property Style As MetroColorStyle = MetroColorStyle.Default
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTextBox
        Inherits TextBox

        Public ReadOnly Property CustomButton As New MetroButton()
        Public Property UseSelectable As Boolean
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font
    End Class

End Namespace

Namespace MetroFramework.Components

    Public Class MetroStyleManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Owner As Form
        Public Property Style As MetroColorStyle = MetroColorStyle.Default

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

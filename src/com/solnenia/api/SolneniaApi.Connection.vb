' Wraps a SOAP HTTP client whose endpoint comes from application settings and whose
' default-credentials flag follows that endpoint. The constructor reads the configured URL and,
' when it points at the local file system, turns default credentials on without counting that as
' the caller's choice. The shadowed Url setter undoes that automatic choice when the endpoint
' moves off the local file system. The shadowed UseDefaultCredentials setter records any
' assignment by the caller, so later URL changes leave it alone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.solnenia.api
    
    Partial Public Class [SolneniaApi]
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Stays Nothing until a caller assigns an authentication object through
        ''' ApiAuthenticationValue.
        ''' </summary>
        Private apiAuthenticationValueField As ApiAuthentication
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically by the constructor;
        ''' a remote configured URL or any assignment through UseDefaultCredentials makes it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.UpdateIXVARA_com_solnenia_api_SolneniaApi
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Writing through the shadowed property sets the flag True, so the next line
                ' resets it to mark this choice as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote endpoint the flag starts True, so later Url changes never alter
                ' UseDefaultCredentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Property ApiAuthenticationValue() As ApiAuthentication
            Get
                Return Me.apiAuthenticationValueField
            End Get
            Set
                Me.apiAuthenticationValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: an instance built with a local file-system URL whose Url is then set to
                ' a remote address, with no credential assignment in between, passes all three
                ' tests and has default credentials cleared; if the caller had set
                ' UseDefaultCredentials, the flag is True and their value is kept.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag remains False and the change
                    ' is not recorded as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, so the test above compares against
                ' the previous endpoint.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on, the Url setter no longer resets default credentials automatically.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event DeleteEmailTemplateCompleted As DeleteEmailTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event EnsureMailFoldersCompleted As EnsureMailFoldersCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateMailFolderCompleted As CreateMailFolderCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateMailFolderCompleted As UpdateMailFolderCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteMailFolderCompleted As DeleteMailFolderCompletedEventHandler
        
        '''<remarks/>
        Public Event EmptyMailFolderCompleted As EmptyMailFolderCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerSocialNetworksCompleted As GetCustomerSocialNetworksCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerLeadSocialNetworksCompleted As GetCustomerLeadSocialNetworksCompletedEventHandler
        
        '''<remarks/>
        Public Event SetCustomerSocialNetworksCompleted As SetCustomerSocialNetworksCompletedEventHandler
        
        '''<remarks/>
        Public Event SetCustomerLeadSocialNetworksCompleted As SetCustomerLeadSocialNetworksCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateCustomerWallItemCompleted As CreateCustomerWallItemCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteCustomerWallItemCompleted As DeleteCustomerWallItemCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerWallCompleted As GetCustomerWallCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateItemCompleted As UpdateItemCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateItemCompleted As CreateItemCompletedEventHandler
        
        '''<remarks/>
        Public Event SetItemPriceCompleted As SetItemPriceCompletedEventHandler
        
        '''<remarks/>
        Public Event SetItemWarehouseCompleted As SetItemWarehouseCompletedEventHandler
        
        '''<remarks/>
        Public Event SetItemCountryRegionCompleted As SetItemCountryRegionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetItemCountryRegionCompleted As GetItemCountryRegionCompletedEventHandler
        
        '''<remarks/>
        Public Event SetItemImageCompleted As SetItemImageCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateCustomerFileCompleted As CreateCustomerFileCompletedEventHandler
        
    End Class
    
End Namespace

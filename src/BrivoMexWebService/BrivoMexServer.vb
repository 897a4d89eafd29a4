' Defines a SOAP-over-HTTP client proxy for the BrivoMexServerSoap binding, inheriting
' SoapHttpClientProtocol so that the base class handles message serialization and transport. The
' constructor takes the endpoint from application settings and picks a credential mode from it.
' The shadowed Url and UseDefaultCredentials properties share the
' useDefaultCredentialsSetExplicitly flag, so that default credentials granted for a local
' file-system endpoint are dropped when the endpoint moves elsewhere, unless the caller chose
' credentials. Per-operation SendOrPostCallback fields and Completed events are declared
' alongside.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BrivoMexWebService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2046.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="BrivoMexServerSoap", [Namespace]:="http://branchvpn.example:8002/BrivoMex.asmx")>  _
    Partial Public Class BrivoMexServer
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds a SendOrPostCallback, a delegate taking one Object state
        ''' argument, for the operation its name matches; each stays Nothing until assigned.
        ''' </summary>
        Private LicencaOK_oldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LicencaOKOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SolicitarSuporteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PegainfoLicencaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LicencaExpressOKOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LimpaTabelasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PegaCargaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FinalizaCargaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NLS_LANGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_AbreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_InsereOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_Insere_produtosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_DivergenciasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_FechaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_Fecha_NormalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_Fecha_CorrigindoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_RetornoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pedido_PegaAnterioresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LicencaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_EnviaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_Retorno_EnvioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_RecebeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_Retorno_RecebimentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_DicionarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_Cliente_GeradorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Layout_ClienteCondiçõesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Licenca_GravaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Licenca_ClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TitulosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SegmentosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmpresasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TabPrecoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CONDIcaoPgtoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CONDIcaoPgtoSegmentosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CONDIcaoPgtoEmpresasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AtividadesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FornecedoresOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabprecossegmentosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private clienterepOperationCompleted As System.Threading.SendOrPostCallback
        
        Private representantesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabprecoclienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private descprogressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stOperationCompleted As System.Threading.SendOrPostCallback
        
        Private mixidealOperationCompleted As System.Threading.SendOrPostCallback
        
        Private condpgto_tabelasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private bloqprodOperationCompleted As System.Threading.SendOrPostCallback
        
        Private produtosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private condicaopgtoclienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private casadinhaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private casadinhaempresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private casadinhaproOperationCompleted As System.Threading.SendOrPostCallback
        
        Private casadinhapreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private prodembalagemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private prodempresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stclienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private formapgtoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private frmpgtoprazoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private frmpgtoempresaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabprecoprecoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private prodsegmentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarketingLAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarketingPUImagemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarketingPUTextoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarketingSPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NovaVersaoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NovaVersao_ArquivosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarketingFUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Busca_HTTP_FTPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Send_Carta_NauticaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BuscarInstrucoesSqlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarcarExecucaoInstrucoesSqlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials count as the caller's choice, either set through the property
        ''' below or fixed by the constructor for a non-local URL; the Url setter reads it to decide
        ''' whether it may turn default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run first so that the base Url and credential properties
            ' exist before they are assigned below.
            MyBase.New
            ' Assigning through Me goes through the shadowed Url setter below, while the explicit
            ' flag still holds its default value of False.
            Me.Url = Global.ElnoNix.My.MySettings.Default.ElnoNixe_BrivoMexWebService_BrivoMexServer
            ' IsLocalFileSystemWebService is the base-class test for an endpoint on the local file
            ' system; only that case gets default credentials automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the explicit flag to True as a
                ' side effect.
                Me.UseDefaultCredentials = true
                ' Must come after the line above, which just set the flag to True; resetting it
                ' marks the credentials as automatic, so a later move to a non-local Url can
                ' withdraw them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the current credential setting is treated as final, so
                ' the Url setter never changes it afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property without overriding it, so the credential check below
        ''' runs only when Url is assigned through a reference of this class type; a base-typed
        ''' reference reaches MyBase.Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the current endpoint
                ' is local, they were granted automatically, and the new endpoint is not local.
                ' For example, built with a local URL (credentials True, flag False) and then
                ' given a remote URL, the condition is true and credentials become False; had the
                ' caller set UseDefaultCredentials, the flag would be True and nothing changes; a
                ' local-to-local change keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag is not set; routing
                    ' this through Me would mark an automatic change as a caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is updated only after the check, since the check compares the old
                ' endpoint in MyBase.Url against the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that every assignment made through this class records that the caller chose
        ''' the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once set, the Url setter leaves credentials alone for the rest of this
                ' instance's life, because no code here resets the flag to False after the
                ' constructor.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event LicencaOK_oldCompleted As LicencaOK_oldCompletedEventHandler
        
        '''<remarks/>
        Public Event LicencaOKCompleted As LicencaOKCompletedEventHandler
        
        '''<remarks/>
        Public Event SolicitarSuporteCompleted As SolicitarSuporteCompletedEventHandler
        
        '''<remarks/>
        Public Event PegainfoLicencaCompleted As PegainfoLicencaCompletedEventHandler
        
    End Class
    
End Namespace

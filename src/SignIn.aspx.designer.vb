Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Public Class webcomponent_googlesignin_signin_aspx
    Inherits Global.EnsinoBasico.SignIn
    Implements Global.System.Web.SessionState.IRequiresSessionState

    Private Shared __initialized As Boolean
    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode>
    Public Sub New()
        Me.AppRelativeVirtualPath = "~/WebComponent/GoogleSignIn/SignIn.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(0) As String
            dependencies(0) = "~/WebComponent/GoogleSignIn/SignIn.aspx"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    '''<summary>
    '''Profile property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property Profile() As Global.System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile,Global.System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    '''<summary>
    '''ApplicationInstance property.
    '''</summary>
    '''<remarks>
    '''Auto-generated property.
    '''</remarks>
    Protected ReadOnly Property ApplicationInstance() As Global.ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance,Global.ASP.global_asax)
        End Get
    End Property

    <DebuggerNonUserCode>
    Private Function __BuildControl__control3() As HtmlTitle
        Return New HtmlTitle()
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control2() As HtmlHead
        Dim head As New HtmlHead("head")
        Dim parser As IParserAccessor = head
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    <script src=""Resources.Gizmox.WebGUI.Forms.Skins.CommonSkin.Interfaces.js.wgx"" type=""text/javascript""></script>" & vbCrLf & vbTab))
        parser.AddParsedSubObject(__BuildControl__control3())
        Return head
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As webcomponent_googlesignin_signin_aspx)
        Me.InitializeCulture()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControl__control2())
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        __w.Write(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml""  style=""width:100%; height: 100%; background-color: white; overflow: hidden;"">" & vbCrLf)
        parameterContainer.Controls(0).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 0, 967, True)
        __w.Write(CType(Me.PageContext, Global.Gizmox.WebGUI.Forms.RegisteredComponent).ID)
        __w.Write(""", ""goToken""); " & vbCrLf & "                VWG.Events.SetEventAttribute(objEvent, ""Token"", message); " & vbCrLf & "                VWG.Events.RaiseEvents(); " & vbCrLf & "            }, 0);" & vbCrLf & vbTab & vbTab & "}" & vbCrLf & vbTab & "</script>" & vbCrLf & "</body>" & vbCrLf & "</html>")
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1238305174
    End Function

    <DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

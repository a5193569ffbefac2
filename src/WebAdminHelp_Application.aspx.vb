' Produces the application help page by emitting one fixed run of text from a string resource,
' with no server-side logic of its own. The first instance loads the resource and wraps the page's
' own file as a dependency into shared fields, and every instance then consumes them in
' FrameworkInitialize. That method attaches the resource, adds a single literal control, records
' the dependency and enables request validation, in that order. The page takes read/write session
' state and disables name-based event wiring.
Namespace ASP
    Public Class windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_application_aspx
        Inherits System.Web.UI.Page
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Guards the one-time setup of the two shared objects below; it is not reset afterwards,
        ''' so they last for the life of the AppDomain.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Per-instance, unlike the shared fields, so it is set before the one-time check.
            Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Application.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(0) As String
                dependencies(0) = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Application.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Nothing stays Nothing; any non-DefaultProfile value makes the cast fail with
                ' InvalidCastException.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property
        ''' <summary>
        ''' Turns off AutoEventWireup, so a Page_Load method would never be called.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property
        Protected ReadOnly Property ApplicationInstance() As System.Web.HttpApplication
            Get
                Return Context.ApplicationInstance
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_application_aspx)
            InitializeCulture()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Slice of 2852 characters from offset 6739, ending at 9591, the highest end among the
            ' four pages here, which start at 0, 2297, 4677 and 6739.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6739, 2852, False))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' The resource pointer has to be in place before the tree is built, since the literal
            ' control resolves its text through it.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Enables checking of later reads of form, query string and cookie values for
            ' markup-like input.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Constant result, equal to the other three pages' values.
            Return 1236230536
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal requestContext As System.Web.HttpContext)
            ' Straight pass-through to Page.ProcessRequest, which drives the lifecycle that calls
            ' FrameworkInitialize.
            MyBase.ProcessRequest(requestContext)
        End Sub
    End Class
End Namespace

' Serves one help page whose whole body is a single block of static text read from a string
' resource. The constructor fills three shared fields once per AppDomain. FrameworkInitialize,
' called later by the page framework, uses those fields to point the page at the resource, build a
' control tree with one literal in it, and register the .aspx file as a dependency. It then turns
' on request validation. Session state is requested read/write, and automatic Page_* event wiring
' is switched off.
Namespace ASP
    Public Class windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_aspx
        Inherits System.Web.UI.Page
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Set to True by the first constructor call, so later instances reuse the resource and
        ''' dependency objects instead of building them again.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Assigned on every instance because each request gets a new page object, while the
            ' guarded block below runs only for the first one.
            Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(0) As String
                dependencies(0) = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' CType throws InvalidCastException if the context holds some other profile type,
                ' and passes Nothing through unchanged.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property
        ''' <summary>
        ''' False means methods named Page_Load and the like are not hooked to events by name.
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
        Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_aspx)
            InitializeCulture()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Takes 2062 characters of the resource starting at offset 4677, so the text ends at
            ' 6739, exactly where the Application page's slice begins; False says the text is not
            ' ASCII-only.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4677, 2062, False))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Must run before __BuildControlTree, because the literal reads its text from this
            ' resource by offset.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' From here on, reading Form, QueryString or Cookies that hold markup-like input
            ' throws HttpRequestValidationException.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Fixed constant, the same value in all four page classes here.
            Return 1236230536
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal requestContext As System.Web.HttpContext)
            ' Adds nothing; the base Page pipeline does the work, including the call to
            ' FrameworkInitialize.
            MyBase.ProcessRequest(requestContext)
        End Sub
    End Class
End Namespace

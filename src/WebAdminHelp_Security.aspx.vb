' Delivers the security help page, whose content is one fixed text block drawn from a string
' resource. On the first construction, the class reads that resource and wraps its own .aspx file
' as a dependency, and stores both in shared fields. Every request then goes through
' FrameworkInitialize, which binds the resource, inserts a single literal control built from it,
' adds the dependency and enables request validation. Read/write session state is requested, and
' event wiring by method name is disabled.
Namespace ASP
    Public Class windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_security_aspx
        Inherits System.Web.UI.Page
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Marks that the shared resource and dependency objects exist, so that work happens once
        ''' per AppDomain rather than per request.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Set per instance and ahead of the shared setup, which may already be done.
            Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Security.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(0) As String
                dependencies(0) = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Security.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Casting with CType means a profile of any other type raises
                ' InvalidCastException, while Nothing is returned as Nothing.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property
        ''' <summary>
        ''' Disables automatic binding of Page_Init, Page_Load and similar methods.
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
        Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_security_aspx)
            InitializeCulture()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' This page's text is the first 2297 characters of the resource, offset 0 through
            ' 2297, which is the offset where the Provider page's slice begins.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 2297, False))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Has to come before __BuildControlTree, because the literal pulls its characters from
            ' this resource by offset and length.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Turns on validation, so later access to form, query string or cookie values with
            ' markup-like content throws.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Returns the same constant as the other three page classes.
            Return 1236230536
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal requestContext As System.Web.HttpContext)
            ' Delegates entirely to Page.ProcessRequest, which invokes FrameworkInitialize as part
            ' of the lifecycle.
            MyBase.ProcessRequest(requestContext)
        End Sub
    End Class
End Namespace

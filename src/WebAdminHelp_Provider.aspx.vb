' Renders the provider help page as one static literal taken from a string resource. Shared fields
' hold the resource and the file dependency. The first constructor call fills them, and
' FrameworkInitialize reads them on each request. That method first calls the base, then sets the
' resource pointer, builds the one-literal control tree, adds the dependency and finally turns on
' request validation. Session state is required read/write, and Page_* handlers are not
' auto-wired.
Namespace ASP
    Public Class windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_provider_aspx
        Inherits System.Web.UI.Page
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' False until the first instance finishes the shared setup; later constructors skip it
        ''' entirely.
        ''' </summary>
        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object
        Private Shared __fileDependencies As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            ' Each page object carries its own path, so this line sits outside the one-time block.
            Me.AppRelativeVirtualPath = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Provider.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                Dim dependencies(0) As String
                dependencies(0) = "~/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/WebAdminHelp_Provider.aspx"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
        End Sub

        Protected ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
            Get
                ' Returns Nothing when the context has no profile, and throws InvalidCastException
                ' when it holds a different profile class.
                Return CType(Context.Profile, System.Web.Profile.DefaultProfile)
            End Get
        End Property
        ''' <summary>
        ''' With False, event handlers are not bound by method name, so a method such as Page_Load
        ''' would not run.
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
        Private Sub __BuildControlTree(ByVal __ctrl As windows_winsxs_x86_netfx_aspnet_webadmin_help_b03f5f7f11d50a3a_10_0_14393_0_none_336b49bd59f33d3c_webadminhelp_provider_aspx)
            InitializeCulture()
            Dim parser As System.Web.UI.IParserAccessor = __ctrl
            ' Text runs from offset 2297 for 2380 characters to 4677, where the main help page's
            ' slice starts, directly after the Security page's 0 to 2297.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2297, 2380, False))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            ' Order matters: without this pointer the literal created in __BuildControlTree would
            ' have no resource to read from.
            Me.SetStringResourcePointer(__stringResource, 0)
            __BuildControlTree(Me)
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Any later read of form, query or cookie data containing markup-like values throws
            ' HttpRequestValidationException.
            Me.Request.ValidateInput()
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' Same fixed constant as the other pages in this document.
            Return 1236230536
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal requestContext As System.Web.HttpContext)
            ' Only forwards to the base class, which runs the page lifecycle.
            MyBase.ProcessRequest(requestContext)
        End Sub
    End Class
End Namespace

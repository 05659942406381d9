Namespace ASP
' The site's application class, as the compiler outputs it for an empty global.asax.
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class global_asax
    Inherits System.Web.HttpApplication
End Class
End Namespace

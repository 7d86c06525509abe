Partial Class passwords_shared_addpassword

    ''' <summary>
    ''' Control.ValidateRequestMode is missing from Mono's System.Web, so the page's
    ''' FrameworkInitialize binds to this one. Request validation is switched off for the site in
    ''' web.config (pages validateRequest="false"), which is what Disabled asks for.
    ''' </summary>
    Public Shadows Property ValidateRequestMode As System.Web.UI.ValidateRequestMode

End Class

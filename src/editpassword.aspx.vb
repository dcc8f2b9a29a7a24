Partial Public Class passwords_Shared_editpassword
    Inherits Page
    Implements IRequiresSessionState

    ' Mono's Control has no ValidateRequestMode, which FrameworkInitialize sets; this member takes
    ' the value there. Request validation stays off through requestValidationMode="2.0" in web.config.
    Public Shadows Property ValidateRequestMode As ValidateRequestMode
End Class

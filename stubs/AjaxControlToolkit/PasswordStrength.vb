' Stand-in for the AjaxControlToolkit package, which no registry here serves: the
' PasswordStrength extender keeps the settings the page gives it and renders nothing. The
' client-side strength meter is not rebuilt.
Namespace AjaxControlToolkit

    Public Enum DisplayPosition
        BelowLeft
    End Enum

    Public Enum StrengthIndicatorTypes
        Text
    End Enum

    Public Class PasswordStrength
        Inherits Control

        Public Property TargetControlID As String
        Public Property BehaviorID As String
        Public Property HelpStatusLabelID As String
        Public Property DisplayPosition As DisplayPosition
        Public Property StrengthIndicatorType As StrengthIndicatorTypes
        Public Property PrefixText As String
        Public Property StrengthStyles As String
        Public Property TextStrengthDescriptions As String
    End Class

End Namespace

' Stand-in for AjaxControlToolkit's PasswordStrength extender (not served by any registry here).
' Written from the page's calls: it holds the settings the page gives it. The strength itself is
' rated on the server by the page's own code; this stand-in renders nothing.
Imports System.Web.UI

Namespace AjaxControlToolkit
    Public Enum DisplayPosition
        RightSide
        LeftSide
        AboveRight
        AboveLeft
        BelowRight
        BelowLeft
    End Enum
    Public Enum StrengthIndicatorTypes
        Text
        BarIndicator
    End Enum

    Public Class PasswordStrength
        Inherits Control
        Public Property TargetControlID As String
        Public Property BehaviorID As String
        Public Property DisplayPosition As DisplayPosition
        Public Property StrengthIndicatorType As StrengthIndicatorTypes
        Public Property HelpStatusLabelID As String
        Public Property PrefixText As String
        Public Property TextStrengthDescriptions As String
        Public Property TextStrengthDescriptionStyles As String
        Public Property CalculationWeightings As String
        Public Property PreferredPasswordLength As Integer
        Public Property MinimumLowerCaseCharacters As Integer
        Public Property MinimumNumericCharacters As Integer
        Public Property MinimumSymbolCharacters As Integer
        Public Property MinimumUpperCaseCharacters As Integer
        Public Property RequiresUpperAndLowerCaseCharacters As Boolean
    End Class
End Namespace

Option Strict On
Option Explicit On

'The program's own settings: the unit system, "metric" or "imperial", that the main window starts in.
Partial Friend NotInheritable Class bmi
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As bmi = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New bmi()), bmi)

    Public Shared ReadOnly Property [Default]() As bmi
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
     Global.System.Configuration.DefaultSettingValueAttribute("metric")> _
    Public Property system() As String
        Get
            Return CType(Me("system"), String)
        End Get
        Set(ByVal value As String)
            Me("system") = value
        End Set
    End Property
End Class

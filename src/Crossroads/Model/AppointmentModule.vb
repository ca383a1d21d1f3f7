' Declares AppointmentModule, which nests the enumerations AppointmentTemplateDurationType and
' TemplateType, each holding only None.
Namespace Crossroads.Model

Public Class AppointmentModule
    Public Enum AppointmentTemplateDurationType
        None = 0
    End Enum

    Public Enum TemplateType
        None = 0
    End Enum
End Class

End Namespace

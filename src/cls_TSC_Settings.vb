''' <summary>
''' Plain data holder with two public string fields, language and a path, and no logic.
''' </summary>
Public Class cls_TSC_Settings
    Public Language As String
    Public TeeworldsPath As String
End Class

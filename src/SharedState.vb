''' <summary>
''' Public module fields, reachable project-wide without qualification: one Short and two Strings.
''' </summary>
Module SharedState

    Public StatusCode As Short

    ''' <summary>
    ''' Both variables are String and stay Nothing until assigned.
    ''' </summary>
    Public LabelText, ValueText As String

End Module

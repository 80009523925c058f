Module public_objects
    ''' <summary>
    ''' Shared master instance used across forms.
    ''' </summary>
    Public major As New master
    Public major_me As New master
    ''' <summary>
    ''' Also names the settings file, sybevex.stt.
    ''' </summary>
    Public soft_title As String = "sybevex"
End Module

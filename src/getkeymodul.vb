''' <summary>
''' Shared state: the captured key code, its label, and the config folder.
''' </summary>
Module getkeymodul
    Public GetKeyCode__keyconfig As Integer
    Public keyrealname__keyconfig As String
    Public posofkey__keyconfig As String
    Public pathofconfig As String
End Module

''' <summary>
''' Shares state across the update tool's forms; manualPathFrm sets MPath when it closes.
''' </summary>
Module Globals
    Public manualUpdate As Boolean
    Public MPath As String = ""
End Module

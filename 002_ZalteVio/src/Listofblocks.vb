''' <summary>
''' One waveform block of the segue editor: its number in the chain and its x position.
''' </summary>
Public Class Listofblocks
    Public Property Blocknumber As Integer
    Public Property Blockposition As Integer

    Public Sub New(ByVal blocknumber As Integer, ByVal blockposition As Integer)
        Me.Blocknumber = blocknumber
        Me.Blockposition = blockposition
    End Sub
End Class

' Stand-in for PESLib, an outside library that no registry serves. It holds only what the
' ranking form calls: a team record is read as a name in UTF-8 up to its first zero byte.

Namespace Player

    Public Class Player
        Friend ReadOnly Data As Byte()

        Public Sub New(ByVal data As Byte())
            Me.Data = data
        End Sub
    End Class

    Public Class PlayerName
        Public Name As String

        Public Sub New(ByVal record As Player)
            Dim length As Int32 = Array.IndexOf(record.Data, CByte(0))
            If length < 0 Then length = record.Data.Length
            Name = System.Text.Encoding.UTF8.GetString(record.Data, 0, length)
        End Sub
    End Class
End Namespace

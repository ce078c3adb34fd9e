' Stand-in for zlibtool.exe, an outside command-line tool. Run in the folder of the file:
' "zlibtool NAME -d" unpacks the zlib data of NAME into NAME.unzlib, "zlibtool NAME" packs NAME
' into NAME.zlib.

Module zlibtool

    Sub Main(ByVal args As String())
        Using input As FileStream = File.OpenRead(args(0))
            If args.Length > 1 AndAlso args(1) = "-d" Then
                Using output As FileStream = File.Create(args(0) & ".unzlib"), unpack As New InflaterInputStream(input)
                    unpack.CopyTo(output)
                End Using
            Else
                Using pack As New DeflaterOutputStream(File.Create(args(0) & ".zlib"))
                    input.CopyTo(pack)
                End Using
            End If
        End Using
    End Sub
End Module

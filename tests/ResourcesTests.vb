Imports System.IO
Imports Shipped = My.Resources
Imports Xunit

Public Class ResourcesTests

    Private Shared Function ShippedFile(name As String) As Byte()
        ' Climbs four directories from the test output folder to reach src/Resources, so the test
        ' only finds the files when its binaries sit four levels below the folder holding src.
        Return File.ReadAllBytes(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "src", "Resources", name))
    End Function

    ''' <summary>
    ''' Copies the resource stream from its current position into an array, so it can be compared by
    ''' value with the file on disk.
    ''' </summary>
    Private Shared Function Read(stream As UnmanagedMemoryStream) As Byte()
        Using copy As New MemoryStream()
            stream.CopyTo(copy)
            Return copy.ToArray()
        End Using
    End Function

    <Fact>
    Sub EachResourceIsTheShippedFileOfItsType()
        ' Images are checked only for their 16 by 16 size, not their bytes.
        For Each image In {Shipped.image001, Shipped.image002, Shipped.image003, Shipped.infos}
            Assert.Equal(New Global.System.Drawing.Size(16, 16), image.Size)
        Next
        Assert.Equal(New Global.System.Drawing.Size(16, 16), Shipped.radio_png.Size)
        Dim sounds = {Shipped.mors_1, Shipped.mors_2, Shipped.mors_3, Shipped.mors_4, Shipped.mors_5, Shipped.mors_6,
                      Shipped.mors_7, Shipped.mors_8, Shipped.mors_9, Shipped.mors_10, Shipped.mors_11, Shipped.mors_12,
                      Shipped.mors_13, Shipped.mors_14, Shipped.mors_15, Shipped.mors_16, Shipped.mors_17, Shipped.mors_18}
        ' Array order must match the file numbering: i = 0 reads mors_1.wav, i = 17 reads
        ' mors_18.wav.
        For i = 0 To sounds.Length - 1
            Assert.Equal(ShippedFile("mors_" & (i + 1) & ".wav"), Read(sounds(i)))
        Next
        ' AxelTime is compared by length only.
        Assert.Equal(ShippedFile("AxelTime.bin").Length, Shipped.AxelTime.Length)
    End Sub
End Class

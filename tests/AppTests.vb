''' <summary>
''' Checks the generated My namespace: image resources load as bitmaps, the sound resource is a RIFF
''' stream, and running Main shows Form1 and saves settings once it closes.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub ResourcesReturnImagesAndSound()
        For Each image In {My.Resources._1, My.Resources._131154___22151__2, My.Resources._22, My.Resources._3,
                           My.Resources._320471172407132, My.Resources.cactustile, My.Resources.draw, My.Resources.love_041,
                           My.Resources.love03_003, My.Resources.Money, My.Resources.water, My.Resources.yellow_tiles}
            Assert.IsType(Of System.Drawing.Bitmap)(image)
        Next
        ' The array holds four bytes, indices 0 to 3, enough for the RIFF tag at the start of the
        ' stream.
        Dim header(3) As Byte
        My.Resources.ringin.Read(header, 0, 4)
        Assert.Equal("RIFF", System.Text.Encoding.ASCII.GetString(header))
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndSavesSettingsOnExit()
        Dim saved As Boolean
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        ' Closing Form1 as soon as it appears ends the message loop, so Main returns.
        AddHandler My.Forms.Form1.Shown, Sub(sender, e) My.Forms.Form1.Close()
        My.MyApplication.Main(New String() {})
        Assert.True(saved)
    End Sub

End Class

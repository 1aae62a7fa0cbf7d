Imports Config

Public Class ConfigTests

    <Fact>
    Public Sub BackgroundSetWritesTintAndOpacity()
        NoConfig()
        Dim f As Form1 = Config.My.MyProject.Forms.Form1
        f.Show()
        f.txt_R.Text = "12"
        f.txt_G.Text = "34"
        f.txt_B.Text = "56"
        f.Slider1.Value = 7
        Press(f.Command1)
        Assert.Equal("12", Readini("tint", "tintr", ConfigFile))
        Assert.Equal("34", Readini("tint", "tintg", ConfigFile))
        Assert.Equal("56", Readini("tint", "tintb", ConfigFile))
        Assert.Equal("0.7", Readini("OP", "OP", ConfigFile))
    End Sub

End Class

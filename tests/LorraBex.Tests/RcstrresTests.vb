Imports System.IO
Imports Simulator

''' <summary>Rcstrres opened on a reactor's results block, as the host opens it.</summary>
<TestFixture>
Public Class RcstrresTests
    Inherits FormTests

    Public Sub New()
        MyBase.New("LorraBex38_0.RCSTRRes", "rcstrres.blk")
    End Sub

    ''' <summary>Changes a line of the block file, as the simulator does while it runs.</summary>
    Private Sub Rewrite(ByVal name As String, ByVal line As String)
        Dim file As String = blk.GetType().GetField("file", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(blk)
        Dim lines = IO.File.ReadAllLines(file).Select(Function(l) If(l.StartsWith(name & " ="), line, l)).ToArray()
        IO.File.WriteAllLines(file, lines)
        IO.File.SetLastWriteTimeUtc(file, Date.UtcNow.AddSeconds(5))
    End Sub

    ''' <summary>Pumps messages until the label shows the text or 4 s pass.</summary>
    Private Sub WaitFor(ByVal label As String, ByVal text As String)
        Dim until As Date = Date.Now.AddSeconds(4)
        Do While F(label).Text <> text AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.AreEqual(text, F(label).Text)
    End Sub

    ''' <summary>Rows of the tank picture's centre column in the given colour.</summary>
    Private Function Band(ByVal c As Color) As Integer
        Dim bmp As Bitmap = F("PictureBox1").Image
        Return Enumerable.Range(0, bmp.Height).Count(Function(y) bmp.GetPixel(bmp.Width \ 2, y).ToArgb() = c.ToArgb())
    End Function

    <Test>
    Public Sub OpeningTitlesTheWindowAndShowsTheResults()
        Assert.AreEqual("RCSTR Results :R1", win.Text)
        WaitFor("Label1", "12.500")
        Assert.AreEqual({"10.000", "5.000", "2.000", "0.250", "Two-Phase", "150.000", "80.00", "2.500", "1800.000", "Homogeneous"},
                        {F("Label7").Text, F("Label8").Text, F("Label16").Text, F("Label11").Text, F("Label4").Text,
                         F("Label22").Text, F("Label19").Text, F("Label18").Text, F("Label34").Text, F("Label15").Text})
        Assert.AreEqual("kmol/h", F("cboFuom").Text)
        Assert.Contains("K", F("cboTuom").Items)
    End Sub

    <Test>
    Public Sub RefreshesFromTheBlockInTheChosenUnits()
        WaitFor("Label19", "80.00")
        F("cboTuom").SelectedIndex = F("cboTuom").FindStringExact("K")
        WaitFor("Label19", "353.15")
        Rewrite("T", "T = 90 C kind=state")
        WaitFor("Label19", "363.15")
        Rewrite("x0", "x0 = 0.99999999 kind=algebraic")
        WaitFor("Label4", "Vapor")
        Rewrite("g_out_v", "g_out_v = 12.5 kmol/h")
        WaitFor("Label1", "")
    End Sub

    <Test>
    Public Sub TankBandsFollowTheVolumes()
        WaitFor("Label8", "5.000")
        ' Below the 20 px strip: liquid 2/10 of the tank, swell up to 5/10, then all of it, then 3/10.
        Dim tank As Integer = F("PictureBox1").Height - 20
        Dim liquid As Integer = Int(tank * 2 / 10)
        Assert.AreEqual(liquid, Band(Color.Blue))
        Assert.AreEqual(Int(tank * 5 / 10) - liquid, Band(Color.Coral))
        Dim before As Image = F("PictureBox1").Image
        Rewrite("V_Swell", "V_Swell = 10 m3 kind=algebraic")
        WaitFor("Label8", "10.000")
        ' Each tick's picture replaces the last one, which is released.
        Assert.Throws(Of ArgumentException)(Function() before.Width)
        Assert.AreEqual(tank - liquid, Band(Color.Coral))
        Rewrite("V_Swell", "V_Swell = 3 m3 kind=algebraic")
        WaitFor("Label8", "3.000")
        Assert.AreEqual(liquid, Band(Color.Blue))
        Assert.AreEqual(Int(tank * 3 / 10) - liquid, Band(Color.Coral))
    End Sub
End Class

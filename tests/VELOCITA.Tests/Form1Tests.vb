''' <summary>
''' Each test uses the program's own Form1, shown as the program shows it, so that its buttons can
''' be clicked; a display is needed (xvfb-run).
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ' The speeds are written in the machine's culture; the expected figures use a decimal point.
    Private Shared Function Speeds(ByVal f As Form1) As String
        Return (f.TextBox3.Text & " " & f.TextBox4.Text).Replace(",", ".")
    End Function

    <Fact>
    Public Sub TheProgramStartsAndStaysOpen()
        Dim exe = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "VELOCITA.exe")
        Using p = Process.Start("mono", """" & exe & """")
            Try
                Assert.False(p.WaitForExit(5000), "VELOCITA.exe ended at its start")
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CalcolaGivesTheSpeedInMetresPerSecondAndKilometresPerHour()
        Using f = ShownForm()
            f.TextBox1.Text = "20"
            f.TextBox2.Text = "0.70"
            f.Button1.PerformClick()
            Assert.Equal("16.57 59.66", Speeds(f))
        End Using
    End Sub

    <Fact>
    Public Sub ACommaAndAPointReadAlikeAndAnEmptyBoxCountsAsZero()
        Using f = ShownForm()
            For Each values In {({"35,5", "0,55"}), ({"35.5", "0.55"}), ({"35,5", "0.55"}), ({"35.5", "0,55"})}
                f.TextBox1.Text = values(0)
                f.TextBox2.Text = values(1)
                f.Button1.PerformClick()
                Assert.Equal("19.57 70.46", Speeds(f))
            Next
            f.TextBox2.Text = ""
            f.Button1.PerformClick()
            Assert.Equal("0.00 0.00", Speeds(f))
        End Using
    End Sub

    <Fact>
    Public Sub AButtonOfTheTablesPutsItsCoefficientIntoTheBoxForCalcola()
        Using f = ShownForm()
            f.TabControl1.SelectedTab = f.TabPage4
            f.RadioButton64.PerformClick()
            Assert.Equal("0.60", f.TextBox2.Text)
            f.TextBox1.Text = "20"
            f.Button1.PerformClick()
            Assert.Equal("15.34 55.24", Speeds(f))
            ' RadioButton1 is checked from the start: a click on it still gives its value.
            f.TabControl1.SelectedTab = f.TabPage1
            f.RadioButton1.PerformClick()
            Assert.Equal("0,70", f.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EsciClosesTheWindow()
        Dim f = ShownForm()
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class

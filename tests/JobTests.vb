' Each job is run as its users run it: the built program under mono, as a child process, on the
' display that xvfb-run gives the test run, its buttons clicked with xdotool.
Public Class JobTests
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Pdf As String = IO.Path.Combine(Folder, "three pages.pdf")
    Private ReadOnly Tiff As String = IO.Path.Combine(Folder, "three pages.tif")
    Private Program As Process

    ' Makes a PDF of three 2-inch pages, 300 pixels wide at 150 dpi.
    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Run("gs", "-q", "-dDEVICEWIDTHPOINTS=144", "-dDEVICEHEIGHTPOINTS=144", "-sDEVICE=pdfwrite", "-o", Pdf,
            "-c", "/Helvetica findfont 40 scalefont setfont 1 1 3 {50 50 moveto 3 string cvs show showpage} for").WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Program IsNot Nothing AndAlso Not Program.HasExited Then Program.Kill()
        IO.Directory.Delete(Folder, True)
    End Sub

    Private Shared Function Run(fileName As String, ParamArray arguments() As String) As Process
        Return Process.Start(New ProcessStartInfo(fileName, """" & String.Join(""" """, arguments) & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
    End Function

    Private Sub Start(ParamArray arguments() As String)
        Program = Run("mono", {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PdfPageSelABCpdfView.exe")}.Concat(arguments).ToArray())
    End Sub

    Private Function ExitCode() As Integer
        Assert.True(Program.WaitForExit(60000), "the program did not end")
        Return Program.ExitCode
    End Function

    ' Waits for the window with the text and returns its id. The program names its X windows
    ' after their texts, as UTF-8 bytes in a Latin-1 property.
    Private Shared Function WaitFor(text As String) As String
        Dim name As String = System.Text.Encoding.GetEncoding("ISO-8859-1").GetString(System.Text.Encoding.UTF8.GetBytes(text))
        For attempt As Integer = 1 To 150
            Dim window As String = Run("xdotool", "search", "--onlyvisible", "--name", "^" & name & "$").StandardOutput.ReadToEnd().Trim()
            If window <> "" Then Return window
            Threading.Thread.Sleep(200)
        Next
        Throw New TimeoutException(text)
    End Function

    Private Shared Sub Click(text As String, Optional x As Integer = 5, Optional y As Integer = 5)
        Run("xdotool", "mousemove", "--window", WaitFor(text), x.ToString(), y.ToString(), "click", "1", "sleep", "0.5").WaitForExit()
    End Sub

    Private Shared Sub Keys(ParamArray arguments() As String)
        Run("xdotool", {"key", "--delay", "100"}.Concat(arguments).ToArray()).WaitForExit()
    End Sub

    ' Clears the page box, which stands right of the ＜ button, and types the keys.
    Private Shared Sub TypePage(ParamArray page() As String)
        Click("＜", 55, 8)
        Keys({"End", "BackSpace"}.Concat(page).ToArray())
    End Sub

    ' Checks that the TIFF holds all three pages and returns the size of the first.
    Private Function TiffPageSize() As Size
        Using image As Image = Image.FromFile(Tiff)
            Assert.Equal(3, image.GetFrameCount(Imaging.FrameDimension.Page))
            Return image.Size
        End Using
    End Function

    <Fact>
    Public Sub NoArgumentOpensThroughTheDialogWritesTheTiffBesideItAndBackEndsWithZero()
        Start()
        Click("読込")
        WaitFor("Open")
        Keys("Escape")
        Click("出力")
        Click("読込")
        WaitFor("Open")
        Run("xdotool", "type", Pdf).WaitForExit()
        Keys("Return")
        Click("出力")
        Click("戻る")
        Assert.Equal(0, ExitCode())
        Assert.Equal(New Size(300, 300), TiffPageSize())
    End Sub

    <Fact>
    Public Sub OneArgumentPagesThroughThePdfAndOpenEndsWithThePageShown()
        Start(Pdf)
        Click("＞")
        Click("＞")
        Click("＞")
        Click("＜")
        Click("開く")
        Assert.Equal(2, ExitCode())
    End Sub

    <Fact>
    Public Sub PreviousIsDisabledOnTheFirstPage()
        Start(Pdf)
        Click("＜")
        Click("＞")
        Click("開く")
        Assert.Equal(2, ExitCode())
    End Sub

    <Fact>
    Public Sub PageBoxShowsTheTypedPageAndIgnoresOneOutOfRangeAndLetters()
        Start(Pdf)
        TypePage("3")
        TypePage("x", "2")
        TypePage("9")
        Click("開く")
        Assert.Equal(2, ExitCode())
    End Sub

    <Fact>
    Public Sub TwoArgumentsWriteEveryPageAt150DpiAndExitWithOne()
        Start(Pdf, Tiff)
        Assert.Equal(1, ExitCode())
        Assert.Equal(New Size(300, 300), TiffPageSize())
    End Sub

    <Fact>
    Public Sub FurtherArgumentsGoToTheRendererAndOverrideTheStandardSettings()
        Start(Pdf, Tiff, "-r72")
        Assert.Equal(1, ExitCode())
        Assert.Equal(New Size(144, 144), TiffPageSize())
    End Sub

End Class

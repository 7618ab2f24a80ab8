' The PDF control that the form places, in place of the PDF library the original used, which can't
' be had here: Ghostscript (the gs program, Debian's ghostscript) counts and renders the pages.
Namespace ABCpdfControls

    Public Class PDFControl
        Inherits UserControl

        Private ReadOnly PageImage As New PictureBox With {.Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom}
        Private FileName As String
        Private PageNumberValue As Integer

        ' Degrees by which the shown page is turned.
        Public Property Rotation As Integer

        Public ReadOnly Property PageCount As Integer

        ' The 1-based page shown; setting it to another page shows that page.
        Public Property PageNumber As Integer
            Get
                Return PageNumberValue
            End Get
            Set(value As Integer)
                If value = PageNumberValue Then Return
                PageNumberValue = value
                ShowPage()
            End Set
        End Property

        Public Sub New()
            Controls.Add(PageImage)
        End Sub

        ' Asks for a PDF and opens it; Cancel changes nothing.
        Public Sub Open()
            Using dialog As New OpenFileDialog With {.Filter = "PDF (*.pdf)|*.pdf"}
                If dialog.ShowDialog(Me) = DialogResult.OK Then Open(dialog.FileName)
            End Using
        End Sub

        ' Opens the PDF and shows page 1.
        Public Sub Open(fileName As String)
            _PageCount = CInt(Gs("-dNODISPLAY", "--permit-file-read=" & fileName, "-sFile=" & fileName,
                                 "-c", "File (r) file runpdfbegin pdfpagecount = quit"))
            Me.FileName = fileName
            PageNumberValue = 1
            ShowPage()
        End Sub

        ' Writes every page of inFile into one TIFF at outFile: colour, 24-bit, 150 dpi, or with
        ' useParams, the program's own arguments after the output file as further Ghostscript switches.
        Public Sub TiffOut(inFile As String, outFile As String, useParams As Boolean)
            Dim switches As New List(Of String)
            If useParams Then switches.AddRange(Environment.GetCommandLineArgs().Skip(3))
            switches.AddRange({"-sOutputFile=" & outFile, inFile})
            Gs("-dBATCH -dNOPAUSE -sDEVICE=tiff24nc -r150", switches.ToArray())
        End Sub

        ' Writes the open PDF as a TIFF beside it, with the extension .tif.
        Public Sub TiffOut2()
            If FileName Is Nothing Then Return
            TiffOut(FileName, IO.Path.ChangeExtension(FileName, ".tif"), False)
        End Sub

        Private Sub ShowPage()
            If FileName Is Nothing Then Return
            Dim png As String = IO.Path.GetTempFileName()
            Gs("-dBATCH -dNOPAUSE -sDEVICE=png16m -r96 -dTextAlphaBits=4 -dGraphicsAlphaBits=4",
               "-dFirstPage=" & PageNumber, "-dLastPage=" & PageNumber, "-sOutputFile=" & png, FileName)
            Dim page As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(png)))
            IO.File.Delete(png)
            page.RotateFlip(CType((Rotation \ 90) Mod 4, RotateFlipType))
            PageImage.Image = page
        End Sub

        ' Runs gs quietly with the settings and then the arguments, each quoted so that paths may hold
        ' spaces, and returns what it printed; a failure throws with gs's own message.
        Private Shared Function Gs(settings As String, ParamArray arguments() As String) As String
            Dim info As New ProcessStartInfo("gs", "-q " & settings & " """ & String.Join(""" """, arguments) & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
            Using gsProcess As Process = Process.Start(info)
                Dim output As String = gsProcess.StandardOutput.ReadToEnd()
                Dim errors As String = gsProcess.StandardError.ReadToEnd()
                gsProcess.WaitForExit()
                If gsProcess.ExitCode <> 0 Then Throw New InvalidOperationException(errors & output)
                Return output
            End Using
        End Function

    End Class

End Namespace

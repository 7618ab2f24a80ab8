''' <summary>
''' A Windows Forms viewer around PdfControl1 whose startup arguments choose the mode. With no extra
''' arguments the user loads a file with loadButton and can then write output. With one argument
''' that file opens at once, and openButton exits with the current page as the exit code. With two
''' or more arguments TiffOut converts the input file to the output file and the process exits from
''' Load with code 1. UpdatePageNumberTextBox runs after every page change so the text boxes and the
''' prev/next buttons follow the control.
''' </summary>
Public Class ABCpdfView

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(My.Forms.ABCpdfView)
    End Sub

    Private Sub UpdatePageNumberTextBox()
        PageNumText.Text = PdfControl1.PageNumber.ToString()
        PagesText.Text = PdfControl1.PageCount.ToString()
        ' Each button turns off at its edge: page 1 of 1 disables both buttons, and page 2 of 3
        ' enables both.
        prevPageButton.Enabled = (PdfControl1.PageNumber > 1)
        nextPageButton.Enabled = (PdfControl1.PageNumber < PdfControl1.PageCount)
    End Sub
    Private Sub PdfControl1_Load(sender As Object, e As EventArgs) Handles PdfControl1.Load

    End Sub

    Private Sub loadButton_Click(sender As Object, e As EventArgs) Handles loadButton.Click
        PdfControl1.Open()
        UpdatePageNumberTextBox()
        outputButton.Enabled = True
    End Sub

    Private Sub backButton_Click(sender As Object, e As EventArgs) Handles backButton.Click
        Environment.Exit(0)
    End Sub

    Private Sub openButton_Click(sender As Object, e As EventArgs) Handles openButton.Click
        ' The exit code is the current 1-based page, so the caller can tell a picked page from the
        ' 0 returned by backButton.
        Environment.Exit(PdfControl1.PageNumber)
    End Sub

    Private Sub outputButton_Click(sender As Object, e As EventArgs) Handles outputButton.Click
        PdfControl1.TiffOut2()
        UpdatePageNumberTextBox()
    End Sub

    Private Sub prevPageButton_Click(sender As Object, e As EventArgs) Handles prevPageButton.Click
        ' There is no bounds check here, because prevPageButton is disabled on page 1.
        PdfControl1.PageNumber -= 1
        UpdatePageNumberTextBox()
    End Sub

    Private Sub nextPageButton_Click(sender As Object, e As EventArgs) Handles nextPageButton.Click
        PdfControl1.PageNumber += 1
        UpdatePageNumberTextBox()
    End Sub

    Private Sub ABCpdfView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Console.WriteLine(Environment.CommandLine)
        '実行ファイルの後ろの引数があれば
        'GetCommandLineArgs          実行ファイルから順に配列 
        'Environment.CommandLine     文字列
        Dim cmdLine() As String = Environment.GetCommandLineArgs()

        loadButton.Visible = True  '読込
        backButton.Visible = True  '×
        openButton.Visible = False '実行時の終了用ダミーボタン
        outputButton.Visible = True  '出力
        ' Stays disabled until loadButton opens a file.
        outputButton.Enabled = False

        ' GetCommandLineArgs puts the executable at index 0, so a length of 2 means exactly one
        ' user argument.
        If cmdLine.Length = 2 Then
            '起動時パラメータ 読込ファイル 読込後を表示するモード
            'ファイルを開いた時
            loadButton.Visible = False 'ボタン非表示
            openButton.Visible = True  'ダミーボタン表示
            outputButton.Visible = False 'ボタン非表示
            'outputButtonで実行したときだけコマンドラインからのトリガーで実行したいのでボタンは非表示に上書きする
            PdfControl1.Open(cmdLine(1))
            UpdatePageNumberTextBox()

        ElseIf cmdLine.Length = 3 Then
            '起動時パラメータ 読込ファイル 出力ファイル
            '出力ファイル指定、開かない
            '標準出力画像
            PdfControl1.TiffOut(cmdLine(1), cmdLine(2), False)
            '正常終了
            Environment.Exit(1)

        ElseIf cmdLine.Length > 3 Then
            '起動時パラメータ 読込ファイル 出力ファイル パラメータ(ABCで使用)
            PdfControl1.TiffOut(cmdLine(1), cmdLine(2), True)
            '正常終了
            Environment.Exit(1)

        End If

    End Sub

    Private Sub PageNumText_TextChanged(sender As Object, e As EventArgs) Handles PageNumText.TextChanged
        ' Val gives 0 for empty or non-numeric text, so that text fails the range check. With
        ' PagesText at 5, typing 7 resets the box to the current page. An empty box is left as it
        ' is so it can be retyped.
        If Val(PageNumText.Text) > 0 And Val(PageNumText.Text) <= Val(PagesText.Text) Then
            PdfControl1.PageNumber = CInt(Val(PageNumText.Text))
            ' This rewrites PageNumText (typed "03" becomes "3"), which raises TextChanged once
            ' more with the normalized value.
            UpdatePageNumberTextBox()
        Else
            If PageNumText.Text.Length > 0 Then
                PageNumText.Text = PdfControl1.PageNumber.ToString()
            End If
        End If
    End Sub

    Private Sub PageNumText_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PageNumText.KeyPress
        ' Only KeyPress sees the typed character: digits and control keys such as Back go through.
        If (Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ABCpdfView
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents loadButton As System.Windows.Forms.Button
    Friend WithEvents backButton As System.Windows.Forms.Button
    Friend WithEvents openButton As System.Windows.Forms.Button
    Friend WithEvents outputButton As System.Windows.Forms.Button
    Friend WithEvents prevPageButton As System.Windows.Forms.Button
    Friend WithEvents nextPageButton As System.Windows.Forms.Button
    Friend WithEvents PageNumText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PagesText As System.Windows.Forms.TextBox
    Friend WithEvents PdfControl1 As ABCpdfControls.PDFControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ABCpdfView))
        Me.loadButton = New System.Windows.Forms.Button()
        Me.backButton = New System.Windows.Forms.Button()
        Me.openButton = New System.Windows.Forms.Button()
        Me.outputButton = New System.Windows.Forms.Button()
        Me.prevPageButton = New System.Windows.Forms.Button()
        Me.nextPageButton = New System.Windows.Forms.Button()
        Me.PageNumText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PagesText = New System.Windows.Forms.TextBox()
        Me.PdfControl1 = New ABCpdfControls.PDFControl()
        Me.SuspendLayout()
        '
        'loadButton
        '
        Me.loadButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.loadButton.Location = New System.Drawing.Point(7, 381)
        Me.loadButton.Name = "loadButton"
        Me.loadButton.Size = New System.Drawing.Size(48, 23)
        Me.loadButton.TabIndex = 1
        Me.loadButton.Text = "読込"
        Me.loadButton.UseVisualStyleBackColor = True
        '
        'backButton
        '
        Me.backButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.backButton.Location = New System.Drawing.Point(115, 380)
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(48, 23)
        Me.backButton.TabIndex = 2
        Me.backButton.Text = "戻る"
        Me.backButton.UseVisualStyleBackColor = True
        '
        'openButton
        '
        Me.openButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.openButton.Location = New System.Drawing.Point(61, 380)
        Me.openButton.Name = "openButton"
        Me.openButton.Size = New System.Drawing.Size(48, 23)
        Me.openButton.TabIndex = 3
        Me.openButton.Text = "開く"
        Me.openButton.UseVisualStyleBackColor = True
        '
        'outputButton
        '
        Me.outputButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.outputButton.Location = New System.Drawing.Point(61, 380)
        Me.outputButton.Name = "outputButton"
        Me.outputButton.Size = New System.Drawing.Size(48, 23)
        Me.outputButton.TabIndex = 7
        Me.outputButton.Text = "出力"
        Me.outputButton.UseVisualStyleBackColor = True
        '
        'prevPageButton
        '
        Me.prevPageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prevPageButton.Location = New System.Drawing.Point(228, 383)
        Me.prevPageButton.Name = "prevPageButton"
        Me.prevPageButton.Size = New System.Drawing.Size(23, 23)
        Me.prevPageButton.TabIndex = 3
        Me.prevPageButton.Text = "＜"
        Me.prevPageButton.UseVisualStyleBackColor = True
        '
        'nextPageButton
        '
        Me.nextPageButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nextPageButton.Location = New System.Drawing.Point(349, 383)
        Me.nextPageButton.Name = "nextPageButton"
        Me.nextPageButton.Size = New System.Drawing.Size(23, 23)
        Me.nextPageButton.TabIndex = 6
        Me.nextPageButton.Text = "＞"
        Me.nextPageButton.UseVisualStyleBackColor = True
        '
        'PageNumText
        '
        Me.PageNumText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PageNumText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PageNumText.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.PageNumText.Location = New System.Drawing.Point(257, 386)
        Me.PageNumText.Name = "PageNumText"
        Me.PageNumText.Size = New System.Drawing.Size(35, 19)
        Me.PageNumText.TabIndex = 4
        Me.PageNumText.Text = "1"
        Me.PageNumText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(295, 390)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(11, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "/"
        '
        'PagesText
        '
        Me.PagesText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PagesText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PagesText.Enabled = False
        Me.PagesText.Location = New System.Drawing.Point(306, 386)
        Me.PagesText.Name = "PagesText"
        Me.PagesText.Size = New System.Drawing.Size(35, 19)
        Me.PagesText.TabIndex = 5
        Me.PagesText.Text = "1"
        '
        'PdfControl1
        '
        Me.PdfControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PdfControl1.Location = New System.Drawing.Point(0, 0)
        Me.PdfControl1.Name = "PdfControl1"
        Me.PdfControl1.Rotation = 0
        Me.PdfControl1.Size = New System.Drawing.Size(380, 377)
        Me.PdfControl1.TabIndex = 0
        '
        'ABCpdfView
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(384, 411)
        Me.Controls.Add(Me.PagesText)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PageNumText)
        Me.Controls.Add(Me.nextPageButton)
        Me.Controls.Add(Me.prevPageButton)
        Me.Controls.Add(Me.outputButton)
        Me.Controls.Add(Me.openButton)
        Me.Controls.Add(Me.backButton)
        Me.Controls.Add(Me.loadButton)
        Me.Controls.Add(Me.PdfControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ABCpdfView"
        Me.Text = "ページ選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

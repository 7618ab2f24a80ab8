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

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.prevPageButton = New System.Windows.Forms.Button()
        Me.nextPageButton = New System.Windows.Forms.Button()
        Me.PageNumText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PagesText = New System.Windows.Forms.TextBox()
        Me.PdfControl1 = New ABCpdfControls.PDFControl()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(7, 381)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "読込"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(115, 380)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "戻る"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(61, 380)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(48, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "開く"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(61, 380)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 23)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "出力"
        Me.Button4.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PdfControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ABCpdfView"
        Me.Text = "ページ選択"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

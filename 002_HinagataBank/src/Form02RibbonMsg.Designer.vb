<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form02RibbonMsg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form02RibbonMsg))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnRibbonMsgOK = New System.Windows.Forms.Button
        Me.ChkBoxRibbonMsg = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BtnRibbonMsgOK)
        Me.Panel1.Controls.Add(Me.ChkBoxRibbonMsg)
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(754, 679)
        Me.Panel1.TabIndex = 3
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(19, 572)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(732, 23)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.hinagata-support.example/manual/hgbk_security.pdf"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(17, 554)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(734, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Excel2007の場合や、メッセージバーを常に表示させない手順はこちら↓"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnRibbonMsgOK
        '
        Me.BtnRibbonMsgOK.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnRibbonMsgOK.Location = New System.Drawing.Point(313, 630)
        Me.BtnRibbonMsgOK.Name = "BtnRibbonMsgOK"
        Me.BtnRibbonMsgOK.Size = New System.Drawing.Size(142, 39)
        Me.BtnRibbonMsgOK.TabIndex = 5
        Me.BtnRibbonMsgOK.Text = "OK"
        Me.BtnRibbonMsgOK.UseVisualStyleBackColor = True
        '
        'ChkBoxRibbonMsg
        '
        Me.ChkBoxRibbonMsg.AutoSize = True
        Me.ChkBoxRibbonMsg.Location = New System.Drawing.Point(17, 606)
        Me.ChkBoxRibbonMsg.Name = "ChkBoxRibbonMsg"
        Me.ChkBoxRibbonMsg.Size = New System.Drawing.Size(292, 16)
        Me.ChkBoxRibbonMsg.TabIndex = 4
        Me.ChkBoxRibbonMsg.Text = "ひな形Bank新規作成時に、このメッセージを表示しない。"
        Me.ChkBoxRibbonMsg.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(750, 548)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Form02RibbonMsg
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(775, 702)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form02RibbonMsg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ChkBoxRibbonMsg As System.Windows.Forms.CheckBox
    Friend WithEvents BtnRibbonMsgOK As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class

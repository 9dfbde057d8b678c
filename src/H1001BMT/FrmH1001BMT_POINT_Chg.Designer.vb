Namespace H1001BMT
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmH1001BMT_POINT_Chg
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btn中止 = New System.Windows.Forms.Button()
        Me.btn確定 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OldPointLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtIn = New NnsTextBox.NnsTextBox()
        Me.txtOut = New NnsTextBox.NnsTextBox()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Blue
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(292, 40)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Label1"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn中止
        '
        Me.btn中止.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn中止.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn中止.ForeColor = System.Drawing.Color.Red
        Me.btn中止.Location = New System.Drawing.Point(4, 136)
        Me.btn中止.Name = "btn中止"
        Me.btn中止.Size = New System.Drawing.Size(108, 35)
        Me.btn中止.TabIndex = 2
        Me.btn中止.Text = "中止"
        Me.btn中止.UseVisualStyleBackColor = False
        '
        'btn確定
        '
        Me.btn確定.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btn確定.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn確定.ForeColor = System.Drawing.Color.Green
        Me.btn確定.Location = New System.Drawing.Point(180, 136)
        Me.btn確定.Name = "btn確定"
        Me.btn確定.Size = New System.Drawing.Size(108, 35)
        Me.btn確定.TabIndex = 3
        Me.btn確定.Text = "確定"
        Me.btn確定.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(116, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 32)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = ">>>>>"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OldPointLabel
        '
        Me.OldPointLabel.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OldPointLabel.Location = New System.Drawing.Point(4, 44)
        Me.OldPointLabel.Name = "OldPointLabel"
        Me.OldPointLabel.Size = New System.Drawing.Size(108, 32)
        Me.OldPointLabel.TabIndex = 6
        Me.OldPointLabel.Text = "旧"
        Me.OldPointLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(180, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 32)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "新ポイント"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIn
        '
        Me.txtIn.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtIn.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIn.Location = New System.Drawing.Point(4, 80)
        Me.txtIn.MaxLength = 8
        Me.txtIn.Name = "txtIn"
        Me.txtIn.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字制限無し
        Me.txtIn.NnsDecimal = 0
        Me.txtIn.NnsDefault = ""
        Me.txtIn.NnsErrValue = False
        Me.txtIn.NnsExitCheck = True
        Me.txtIn.NnsFormat = ""
        Me.txtIn.NnsMaxByte = 8
        Me.txtIn.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtIn.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIn.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ﾈｽﾃｨｯﾄﾞBox
        Me.txtIn.NnsMsg = ""
        Me.txtIn.NnsNextFocus = True
        Me.txtIn.NnsOnlyChar = ""
        Me.txtIn.NnsSelAll = True
        Me.txtIn.Nnsﾏｲﾅｽ = False
        Me.txtIn.Size = New System.Drawing.Size(108, 31)
        Me.txtIn.TabIndex = 8
        Me.txtIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIn.WordWrap = False
        '
        'txtOut
        '
        Me.txtOut.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtOut.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOut.ForeColor = System.Drawing.Color.Red
        Me.txtOut.Location = New System.Drawing.Point(180, 80)
        Me.txtOut.MaxLength = 8
        Me.txtOut.Name = "txtOut"
        Me.txtOut.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字制限無し
        Me.txtOut.NnsDecimal = 0
        Me.txtOut.NnsDefault = ""
        Me.txtOut.NnsErrValue = False
        Me.txtOut.NnsExitCheck = True
        Me.txtOut.NnsFormat = ""
        Me.txtOut.NnsMaxByte = 8
        Me.txtOut.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOut.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOut.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ﾈｽﾃｨｯﾄﾞBox
        Me.txtOut.NnsMsg = ""
        Me.txtOut.NnsNextFocus = True
        Me.txtOut.NnsOnlyChar = ""
        Me.txtOut.NnsSelAll = True
        Me.txtOut.Nnsﾏｲﾅｽ = False
        Me.txtOut.Size = New System.Drawing.Size(108, 31)
        Me.txtOut.TabIndex = 9
        Me.txtOut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrmH1001BMT_POINT_Chg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 170)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtOut)
        Me.Controls.Add(Me.txtIn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.OldPointLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn確定)
        Me.Controls.Add(Me.btn中止)
        Me.Controls.Add(Me.lblTitle)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Name = "FrmH1001BMT_POINT_Chg"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btn中止 As System.Windows.Forms.Button
    Friend WithEvents btn確定 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OldPointLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtIn As NnsTextBox.NnsTextBox
    Friend WithEvents txtOut As NnsTextBox.NnsTextBox
End Class
End Namespace

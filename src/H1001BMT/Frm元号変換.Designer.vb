Namespace H1001BMT
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm元号変換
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtYYYYMMDD = New NnsTextBox.NnsTextBox()
        Me.cboGengo = New System.Windows.Forms.ComboBox()
        Me.txtYY = New NnsTextBox.NnsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMM = New NnsTextBox.NnsTextBox()
        Me.txtDD = New NnsTextBox.NnsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(112, 160)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(76, 32)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "実行"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(4, 160)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(76, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtYYYYMMDD
        '
        Me.txtYYYYMMDD.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYYYYMMDD.Location = New System.Drawing.Point(8, 112)
        Me.txtYYYYMMDD.Name = "txtYYYYMMDD"
        Me.txtYYYYMMDD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtYYYYMMDD.NnsDecimal = 0
        Me.txtYYYYMMDD.NnsDefault = ""
        Me.txtYYYYMMDD.NnsErrValue = False
        Me.txtYYYYMMDD.NnsExitCheck = True
        Me.txtYYYYMMDD.NnsFormat = ""
        Me.txtYYYYMMDD.NnsMaxByte = 32767
        Me.txtYYYYMMDD.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtYYYYMMDD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYYYYMMDD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.変換あり
        Me.txtYYYYMMDD.NnsMsg = ""
        Me.txtYYYYMMDD.NnsNextFocus = True
        Me.txtYYYYMMDD.NnsOnlyChar = ""
        Me.txtYYYYMMDD.NnsSelAll = True
        Me.txtYYYYMMDD.Nnsﾏｲﾅｽ = False
        Me.txtYYYYMMDD.Size = New System.Drawing.Size(160, 34)
        Me.txtYYYYMMDD.TabIndex = 4
        Me.txtYYYYMMDD.Text = "1234/56/78"
        Me.txtYYYYMMDD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboGengo
        '
        Me.cboGengo.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboGengo.FormattingEnabled = True
        Me.cboGengo.Location = New System.Drawing.Point(8, 4)
        Me.cboGengo.Name = "cboGengo"
        Me.cboGengo.Size = New System.Drawing.Size(84, 29)
        Me.cboGengo.TabIndex = 0
        '
        'txtYY
        '
        Me.txtYY.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYY.Location = New System.Drawing.Point(8, 40)
        Me.txtYY.MaxLength = 2
        Me.txtYY.Name = "txtYY"
        Me.txtYY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtYY.NnsDecimal = 0
        Me.txtYY.NnsDefault = ""
        Me.txtYY.NnsErrValue = False
        Me.txtYY.NnsExitCheck = True
        Me.txtYY.NnsFormat = ""
        Me.txtYY.NnsMaxByte = 2
        Me.txtYY.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtYY.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtYY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角入力
        Me.txtYY.NnsMsg = ""
        Me.txtYY.NnsNextFocus = True
        Me.txtYY.NnsOnlyChar = ""
        Me.txtYY.NnsSelAll = True
        Me.txtYY.Nnsﾏｲﾅｽ = False
        Me.txtYY.Size = New System.Drawing.Size(40, 34)
        Me.txtYY.TabIndex = 1
        Me.txtYY.Text = "12"
        Me.txtYY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "西暦"
        '
        'txtMM
        '
        Me.txtMM.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMM.Location = New System.Drawing.Point(72, 40)
        Me.txtMM.MaxLength = 2
        Me.txtMM.Name = "txtMM"
        Me.txtMM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtMM.NnsDecimal = 0
        Me.txtMM.NnsDefault = ""
        Me.txtMM.NnsErrValue = False
        Me.txtMM.NnsExitCheck = True
        Me.txtMM.NnsFormat = ""
        Me.txtMM.NnsMaxByte = 2
        Me.txtMM.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtMM.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角入力
        Me.txtMM.NnsMsg = ""
        Me.txtMM.NnsNextFocus = True
        Me.txtMM.NnsOnlyChar = ""
        Me.txtMM.NnsSelAll = True
        Me.txtMM.Nnsﾏｲﾅｽ = False
        Me.txtMM.Size = New System.Drawing.Size(36, 34)
        Me.txtMM.TabIndex = 2
        Me.txtMM.Text = "12"
        Me.txtMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDD
        '
        Me.txtDD.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDD.Location = New System.Drawing.Point(132, 40)
        Me.txtDD.MaxLength = 2
        Me.txtDD.Name = "txtDD"
        Me.txtDD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtDD.NnsDecimal = 0
        Me.txtDD.NnsDefault = ""
        Me.txtDD.NnsErrValue = False
        Me.txtDD.NnsExitCheck = True
        Me.txtDD.NnsFormat = ""
        Me.txtDD.NnsMaxByte = 2
        Me.txtDD.NnsMaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDD.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtDD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全角入力
        Me.txtDD.NnsMsg = ""
        Me.txtDD.NnsNextFocus = True
        Me.txtDD.NnsOnlyChar = ""
        Me.txtDD.NnsSelAll = True
        Me.txtDD.Nnsﾏｲﾅｽ = False
        Me.txtDD.Size = New System.Drawing.Size(37, 34)
        Me.txtDD.TabIndex = 3
        Me.txtDD.Text = "12"
        Me.txtDD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "年"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(108, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "月"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "日"
        '
        'Frm元号変換
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(193, 198)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDD)
        Me.Controls.Add(Me.txtMM)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtYY)
        Me.Controls.Add(Me.cboGengo)
        Me.Controls.Add(Me.txtYYYYMMDD)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.KeyPreview = True
        Me.Name = "Frm元号変換"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "元号変換"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtYYYYMMDD As NnsTextBox.NnsTextBox
    Friend WithEvents cboGengo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMM As NnsTextBox.NnsTextBox
    Friend WithEvents txtDD As NnsTextBox.NnsTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents txtYY As NnsTextBox.NnsTextBox
End Class
End Namespace

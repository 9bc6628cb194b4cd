<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWinCalc
    Inherits System.Windows.Forms.Form

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtNum1 = New System.Windows.Forms.TextBox()
        Me.cboTerm = New System.Windows.Forms.ComboBox()
        Me.txtNum2 = New System.Windows.Forms.TextBox()
        Me.lblHR = New System.Windows.Forms.Label()
        Me.cmdExec = New System.Windows.Forms.Button()
        Me.txtAns = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtNum1
        '
        Me.txtNum1.Location = New System.Drawing.Point(72, 16)
        Me.txtNum1.Name = "txtNum1"
        Me.txtNum1.Size = New System.Drawing.Size(176, 19)
        Me.txtNum1.TabIndex = 0
        Me.txtNum1.Text = ""
        '
        'cboTerm
        '
        Me.cboTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerm.Items.AddRange(New Object() {"＋", "－", "×", "÷"})
        Me.cboTerm.Location = New System.Drawing.Point(24, 40)
        Me.cboTerm.Name = "cboTerm"
        Me.cboTerm.Size = New System.Drawing.Size(40, 20)
        Me.cboTerm.TabIndex = 1
        '
        'txtNum2
        '
        Me.txtNum2.Location = New System.Drawing.Point(72, 40)
        Me.txtNum2.Name = "txtNum2"
        Me.txtNum2.Size = New System.Drawing.Size(176, 19)
        Me.txtNum2.TabIndex = 2
        Me.txtNum2.Text = ""
        '
        'lblHR
        '
        Me.lblHR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHR.Location = New System.Drawing.Point(24, 72)
        Me.lblHR.Name = "lblHR"
        Me.lblHR.Size = New System.Drawing.Size(232, 1)
        Me.lblHR.TabIndex = 3
        '
        'cmdExec
        '
        Me.cmdExec.Location = New System.Drawing.Point(24, 80)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.Size = New System.Drawing.Size(40, 24)
        Me.cmdExec.TabIndex = 4
        Me.cmdExec.Text = "＝"
        '
        'txtAns
        '
        Me.txtAns.Location = New System.Drawing.Point(72, 80)
        Me.txtAns.Name = "txtAns"
        Me.txtAns.ReadOnly = True
        Me.txtAns.Size = New System.Drawing.Size(176, 19)
        Me.txtAns.TabIndex = 5
        Me.txtAns.Text = ""
        '
        'frmWinCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(272, 118)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtAns, Me.cmdExec, Me.lblHR, Me.txtNum2, Me.cboTerm, Me.txtNum1})
        Me.Name = "frmWinCalc"
        Me.Text = "XML Web Services Logic Sample"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtAns As System.Windows.Forms.TextBox
    Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
    Friend WithEvents cboTerm As System.Windows.Forms.ComboBox
    Friend WithEvents cmdExec As System.Windows.Forms.Button
    Friend WithEvents lblHR As System.Windows.Forms.Label
End Class

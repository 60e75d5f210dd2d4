<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents HpSstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents HpEstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents HpEna1 As System.Windows.Forms.RadioButton
    Friend WithEvents HpDis1 As System.Windows.Forms.RadioButton
    Friend WithEvents HpNO1 As System.Windows.Forms.RadioButton
    Friend WithEvents HpNC1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwEstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwSstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwEstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwSstop1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwEna1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwDis1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwEna1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwDis1 As System.Windows.Forms.RadioButton
    Friend WithEvents ExChgE1 As System.Windows.Forms.RadioButton
    Friend WithEvents ExChgD1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwNO1 As System.Windows.Forms.RadioButton
    Friend WithEvents CcwNC1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwNO1 As System.Windows.Forms.RadioButton
    Friend WithEvents CwNC1 As System.Windows.Forms.RadioButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HpEstop1 = New System.Windows.Forms.RadioButton()
        Me.HpSstop1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HpEna1 = New System.Windows.Forms.RadioButton()
        Me.HpDis1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.HpNO1 = New System.Windows.Forms.RadioButton()
        Me.HpNC1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.CcwEstop1 = New System.Windows.Forms.RadioButton()
        Me.CcwSstop1 = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CwEstop1 = New System.Windows.Forms.RadioButton()
        Me.CwSstop1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CcwEna1 = New System.Windows.Forms.RadioButton()
        Me.CcwDis1 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CwEna1 = New System.Windows.Forms.RadioButton()
        Me.CwDis1 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ExChgE1 = New System.Windows.Forms.RadioButton()
        Me.ExChgD1 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CcwNO1 = New System.Windows.Forms.RadioButton()
        Me.CcwNC1 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CwNO1 = New System.Windows.Forms.RadioButton()
        Me.CwNC1 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.HpEstop1, Me.HpSstop1, Me.Label1})
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(312, 32)
        Me.Panel1.TabIndex = 0
        '
        'HpEstop1
        '
        Me.HpEstop1.Location = New System.Drawing.Point(232, 8)
        Me.HpEstop1.Name = "HpEstop1"
        Me.HpEstop1.Size = New System.Drawing.Size(64, 16)
        Me.HpEstop1.TabIndex = 2
        Me.HpEstop1.Text = "急停止"
        '
        'HpSstop1
        '
        Me.HpSstop1.BackColor = System.Drawing.SystemColors.Control
        Me.HpSstop1.Checked = True
        Me.HpSstop1.Location = New System.Drawing.Point(144, 8)
        Me.HpSstop1.Name = "HpSstop1"
        Me.HpSstop1.Size = New System.Drawing.Size(64, 16)
        Me.HpSstop1.TabIndex = 1
        Me.HpSstop1.TabStop = True
        Me.HpSstop1.Text = "緩停止"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "H.P LS 停止モード"
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.HpEna1, Me.HpDis1, Me.Label2})
        Me.Panel2.Location = New System.Drawing.Point(16, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(312, 32)
        Me.Panel2.TabIndex = 1
        '
        'HpEna1
        '
        Me.HpEna1.Location = New System.Drawing.Point(232, 8)
        Me.HpEna1.Name = "HpEna1"
        Me.HpEna1.Size = New System.Drawing.Size(64, 16)
        Me.HpEna1.TabIndex = 2
        Me.HpEna1.Text = "有効"
        '
        'HpDis1
        '
        Me.HpDis1.Checked = True
        Me.HpDis1.Location = New System.Drawing.Point(144, 8)
        Me.HpDis1.Name = "HpDis1"
        Me.HpDis1.Size = New System.Drawing.Size(64, 16)
        Me.HpDis1.TabIndex = 1
        Me.HpDis1.TabStop = True
        Me.HpDis1.Text = "無効"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "H.P LS 入力"
        '
        'Panel3
        '
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.HpNO1, Me.HpNC1, Me.Label3})
        Me.Panel3.Location = New System.Drawing.Point(16, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(312, 32)
        Me.Panel3.TabIndex = 2
        '
        'HpNO1
        '
        Me.HpNO1.Checked = True
        Me.HpNO1.Location = New System.Drawing.Point(232, 8)
        Me.HpNO1.Name = "HpNO1"
        Me.HpNO1.Size = New System.Drawing.Size(64, 16)
        Me.HpNO1.TabIndex = 2
        Me.HpNO1.TabStop = True
        Me.HpNO1.Text = "N.O"
        '
        'HpNC1
        '
        Me.HpNC1.Location = New System.Drawing.Point(144, 8)
        Me.HpNC1.Name = "HpNC1"
        Me.HpNC1.Size = New System.Drawing.Size(64, 16)
        Me.HpNC1.TabIndex = 1
        Me.HpNC1.Text = "N.C"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "H.P LS 接点タイプ"
        '
        'Panel4
        '
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.CcwEstop1, Me.CcwSstop1, Me.Label4})
        Me.Panel4.Location = New System.Drawing.Point(16, 112)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(312, 32)
        Me.Panel4.TabIndex = 4
        '
        'CcwEstop1
        '
        Me.CcwEstop1.Checked = True
        Me.CcwEstop1.Location = New System.Drawing.Point(232, 8)
        Me.CcwEstop1.Name = "CcwEstop1"
        Me.CcwEstop1.Size = New System.Drawing.Size(64, 16)
        Me.CcwEstop1.TabIndex = 2
        Me.CcwEstop1.TabStop = True
        Me.CcwEstop1.Text = "急停止"
        '
        'CcwSstop1
        '
        Me.CcwSstop1.Location = New System.Drawing.Point(144, 8)
        Me.CcwSstop1.Name = "CcwSstop1"
        Me.CcwSstop1.Size = New System.Drawing.Size(64, 16)
        Me.CcwSstop1.TabIndex = 1
        Me.CcwSstop1.Text = "緩停止"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "CCW LS 停止モード"
        '
        'Panel5
        '
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.CwEstop1, Me.CwSstop1, Me.Label5})
        Me.Panel5.Location = New System.Drawing.Point(16, 144)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(312, 32)
        Me.Panel5.TabIndex = 5
        '
        'CwEstop1
        '
        Me.CwEstop1.Checked = True
        Me.CwEstop1.Location = New System.Drawing.Point(232, 8)
        Me.CwEstop1.Name = "CwEstop1"
        Me.CwEstop1.Size = New System.Drawing.Size(64, 16)
        Me.CwEstop1.TabIndex = 2
        Me.CwEstop1.TabStop = True
        Me.CwEstop1.Text = "急停止"
        '
        'CwSstop1
        '
        Me.CwSstop1.Location = New System.Drawing.Point(144, 8)
        Me.CwSstop1.Name = "CwSstop1"
        Me.CwSstop1.Size = New System.Drawing.Size(64, 16)
        Me.CwSstop1.TabIndex = 1
        Me.CwSstop1.Text = "緩停止"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "CW LS 停止モード"
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New System.Windows.Forms.Control() {Me.CcwEna1, Me.CcwDis1, Me.Label6})
        Me.Panel6.Location = New System.Drawing.Point(16, 176)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(312, 32)
        Me.Panel6.TabIndex = 6
        '
        'CcwEna1
        '
        Me.CcwEna1.Checked = True
        Me.CcwEna1.Location = New System.Drawing.Point(232, 8)
        Me.CcwEna1.Name = "CcwEna1"
        Me.CcwEna1.Size = New System.Drawing.Size(64, 16)
        Me.CcwEna1.TabIndex = 2
        Me.CcwEna1.TabStop = True
        Me.CcwEna1.Text = "有効"
        '
        'CcwDis1
        '
        Me.CcwDis1.Location = New System.Drawing.Point(144, 8)
        Me.CcwDis1.Name = "CcwDis1"
        Me.CcwDis1.Size = New System.Drawing.Size(64, 16)
        Me.CcwDis1.TabIndex = 1
        Me.CcwDis1.Text = "無効"
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "CCW LS 入力"
        '
        'Panel7
        '
        Me.Panel7.Controls.AddRange(New System.Windows.Forms.Control() {Me.CwEna1, Me.CwDis1, Me.Label7})
        Me.Panel7.Location = New System.Drawing.Point(16, 208)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(312, 32)
        Me.Panel7.TabIndex = 7
        '
        'CwEna1
        '
        Me.CwEna1.Checked = True
        Me.CwEna1.Location = New System.Drawing.Point(232, 8)
        Me.CwEna1.Name = "CwEna1"
        Me.CwEna1.Size = New System.Drawing.Size(64, 16)
        Me.CwEna1.TabIndex = 2
        Me.CwEna1.TabStop = True
        Me.CwEna1.Text = "有効"
        '
        'CwDis1
        '
        Me.CwDis1.Location = New System.Drawing.Point(144, 8)
        Me.CwDis1.Name = "CwDis1"
        Me.CwDis1.Size = New System.Drawing.Size(64, 16)
        Me.CwDis1.TabIndex = 1
        Me.CwDis1.Text = "無効"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "CW LS 入力"
        '
        'Panel8
        '
        Me.Panel8.Controls.AddRange(New System.Windows.Forms.Control() {Me.ExChgE1, Me.ExChgD1, Me.Label8})
        Me.Panel8.Location = New System.Drawing.Point(16, 240)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(312, 32)
        Me.Panel8.TabIndex = 8
        '
        'ExChgE1
        '
        Me.ExChgE1.Location = New System.Drawing.Point(232, 8)
        Me.ExChgE1.Name = "ExChgE1"
        Me.ExChgE1.Size = New System.Drawing.Size(64, 16)
        Me.ExChgE1.TabIndex = 2
        Me.ExChgE1.Text = "有効"
        '
        'ExChgD1
        '
        Me.ExChgD1.Checked = True
        Me.ExChgD1.Location = New System.Drawing.Point(144, 8)
        Me.ExChgD1.Name = "ExChgD1"
        Me.ExChgD1.Size = New System.Drawing.Size(64, 16)
        Me.ExChgD1.TabIndex = 1
        Me.ExChgD1.TabStop = True
        Me.ExChgD1.Text = "無効"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "CW<->CCW 入力切替"
        '
        'Panel9
        '
        Me.Panel9.Controls.AddRange(New System.Windows.Forms.Control() {Me.CcwNO1, Me.CcwNC1, Me.Label9})
        Me.Panel9.Location = New System.Drawing.Point(16, 272)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(312, 32)
        Me.Panel9.TabIndex = 9
        '
        'CcwNO1
        '
        Me.CcwNO1.Location = New System.Drawing.Point(232, 8)
        Me.CcwNO1.Name = "CcwNO1"
        Me.CcwNO1.Size = New System.Drawing.Size(64, 16)
        Me.CcwNO1.TabIndex = 2
        Me.CcwNO1.Text = "N.O"
        '
        'CcwNC1
        '
        Me.CcwNC1.Checked = True
        Me.CcwNC1.Location = New System.Drawing.Point(144, 8)
        Me.CcwNC1.Name = "CcwNC1"
        Me.CcwNC1.Size = New System.Drawing.Size(64, 16)
        Me.CcwNC1.TabIndex = 1
        Me.CcwNC1.TabStop = True
        Me.CcwNC1.Text = "N.C"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "CCW LS 接点タイプ"
        '
        'Panel10
        '
        Me.Panel10.Controls.AddRange(New System.Windows.Forms.Control() {Me.CwNO1, Me.CwNC1, Me.Label10})
        Me.Panel10.Location = New System.Drawing.Point(16, 304)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(312, 32)
        Me.Panel10.TabIndex = 10
        '
        'CwNO1
        '
        Me.CwNO1.Location = New System.Drawing.Point(232, 8)
        Me.CwNO1.Name = "CwNO1"
        Me.CwNO1.Size = New System.Drawing.Size(64, 16)
        Me.CwNO1.TabIndex = 2
        Me.CwNO1.Text = "N.O"
        '
        'CwNC1
        '
        Me.CwNC1.Checked = True
        Me.CwNC1.Location = New System.Drawing.Point(144, 8)
        Me.CwNC1.Name = "CwNC1"
        Me.CwNC1.Size = New System.Drawing.Size(64, 16)
        Me.CwNC1.TabIndex = 1
        Me.CwNC1.TabStop = True
        Me.CwNC1.Text = "N.C"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "CW LS 接点タイプ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(72, 352)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(208, 352)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "キャンセル"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(344, 382)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button2, Me.Button1, Me.Panel10, Me.Panel9, Me.Panel8, Me.Panel7, Me.Panel6, Me.Panel5, Me.Panel4, Me.Panel3, Me.Panel2, Me.Panel1})
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

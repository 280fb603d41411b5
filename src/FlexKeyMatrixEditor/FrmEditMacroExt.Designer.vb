<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMacroExt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTiming = New System.Windows.Forms.Label()
        Me.rbPlain = New System.Windows.Forms.RadioButton()
        Me.rbAtPress = New System.Windows.Forms.RadioButton()
        Me.rbAtRelease = New System.Windows.Forms.RadioButton()
        Me.lblContNum = New System.Windows.Forms.Label()
        Me.cboContNum = New System.Windows.Forms.ComboBox()
        Me.lblMacro = New System.Windows.Forms.Label()
        Me.cboKey0 = New System.Windows.Forms.ComboBox()
        Me.cboKey1 = New System.Windows.Forms.ComboBox()
        Me.cboKey2 = New System.Windows.Forms.ComboBox()
        Me.cboKey3 = New System.Windows.Forms.ComboBox()
        Me.cboKey4 = New System.Windows.Forms.ComboBox()
        Me.lblCont1 = New System.Windows.Forms.Label()
        Me.cboCont1Key0 = New System.Windows.Forms.ComboBox()
        Me.cboCont1Key1 = New System.Windows.Forms.ComboBox()
        Me.cboCont1Key2 = New System.Windows.Forms.ComboBox()
        Me.cboCont1Key3 = New System.Windows.Forms.ComboBox()
        Me.cboCont1Key4 = New System.Windows.Forms.ComboBox()
        Me.cboCont1Key5 = New System.Windows.Forms.ComboBox()
        Me.lblCont2 = New System.Windows.Forms.Label()
        Me.cboCont2Key0 = New System.Windows.Forms.ComboBox()
        Me.cboCont2Key1 = New System.Windows.Forms.ComboBox()
        Me.cboCont2Key2 = New System.Windows.Forms.ComboBox()
        Me.cboCont2Key3 = New System.Windows.Forms.ComboBox()
        Me.cboCont2Key4 = New System.Windows.Forms.ComboBox()
        Me.cboCont2Key5 = New System.Windows.Forms.ComboBox()
        Me.lblCont3 = New System.Windows.Forms.Label()
        Me.cboCont3Key0 = New System.Windows.Forms.ComboBox()
        Me.cboCont3Key1 = New System.Windows.Forms.ComboBox()
        Me.cboCont3Key2 = New System.Windows.Forms.ComboBox()
        Me.cboCont3Key3 = New System.Windows.Forms.ComboBox()
        Me.cboCont3Key4 = New System.Windows.Forms.ComboBox()
        Me.cboCont3Key5 = New System.Windows.Forms.ComboBox()
        Me.lblCont4 = New System.Windows.Forms.Label()
        Me.cboCont4Key0 = New System.Windows.Forms.ComboBox()
        Me.cboCont4Key1 = New System.Windows.Forms.ComboBox()
        Me.cboCont4Key2 = New System.Windows.Forms.ComboBox()
        Me.cboCont4Key3 = New System.Windows.Forms.ComboBox()
        Me.cboCont4Key4 = New System.Windows.Forms.ComboBox()
        Me.cboCont4Key5 = New System.Windows.Forms.ComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTiming
        '
        Me.lblTiming.AutoSize = True
        Me.lblTiming.Location = New System.Drawing.Point(12, 16)
        Me.lblTiming.Name = "lblTiming"
        Me.lblTiming.Text = "Timing"
        '
        'rbPlain
        '
        Me.rbPlain.AutoSize = True
        Me.rbPlain.Location = New System.Drawing.Point(80, 14)
        Me.rbPlain.Name = "rbPlain"
        Me.rbPlain.TabIndex = 0
        Me.rbPlain.Text = "Plain"
        Me.rbPlain.UseVisualStyleBackColor = True
        '
        'rbAtPress
        '
        Me.rbAtPress.AutoSize = True
        Me.rbAtPress.Location = New System.Drawing.Point(190, 14)
        Me.rbAtPress.Name = "rbAtPress"
        Me.rbAtPress.TabIndex = 1
        Me.rbAtPress.Text = "@Press"
        Me.rbAtPress.UseVisualStyleBackColor = True
        '
        'rbAtRelease
        '
        Me.rbAtRelease.AutoSize = True
        Me.rbAtRelease.Location = New System.Drawing.Point(310, 14)
        Me.rbAtRelease.Name = "rbAtRelease"
        Me.rbAtRelease.TabIndex = 2
        Me.rbAtRelease.Text = "@Release"
        Me.rbAtRelease.UseVisualStyleBackColor = True
        '
        'lblContNum
        '
        Me.lblContNum.AutoSize = True
        Me.lblContNum.Location = New System.Drawing.Point(440, 16)
        Me.lblContNum.Name = "lblContNum"
        Me.lblContNum.Text = "Continuation entries"
        '
        'cboContNum
        '
        Me.cboContNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContNum.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboContNum.Location = New System.Drawing.Point(560, 12)
        Me.cboContNum.Name = "cboContNum"
        Me.cboContNum.Size = New System.Drawing.Size(48, 21)
        Me.cboContNum.TabIndex = 3
        '
        'lblMacro
        '
        Me.lblMacro.AutoSize = True
        Me.lblMacro.Location = New System.Drawing.Point(12, 51)
        Me.lblMacro.Name = "lblMacro"
        Me.lblMacro.Text = "Macro"
        '
        'cboKey0
        '
        Me.cboKey0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey0.Location = New System.Drawing.Point(200, 48)
        Me.cboKey0.Name = "cboKey0"
        Me.cboKey0.Size = New System.Drawing.Size(112, 21)
        Me.cboKey0.TabIndex = 4
        '
        'cboKey1
        '
        Me.cboKey1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey1.Location = New System.Drawing.Point(320, 48)
        Me.cboKey1.Name = "cboKey1"
        Me.cboKey1.Size = New System.Drawing.Size(112, 21)
        Me.cboKey1.TabIndex = 5
        '
        'cboKey2
        '
        Me.cboKey2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey2.Location = New System.Drawing.Point(440, 48)
        Me.cboKey2.Name = "cboKey2"
        Me.cboKey2.Size = New System.Drawing.Size(112, 21)
        Me.cboKey2.TabIndex = 6
        '
        'cboKey3
        '
        Me.cboKey3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey3.Location = New System.Drawing.Point(560, 48)
        Me.cboKey3.Name = "cboKey3"
        Me.cboKey3.Size = New System.Drawing.Size(112, 21)
        Me.cboKey3.TabIndex = 7
        '
        'cboKey4
        '
        Me.cboKey4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKey4.Location = New System.Drawing.Point(680, 48)
        Me.cboKey4.Name = "cboKey4"
        Me.cboKey4.Size = New System.Drawing.Size(112, 21)
        Me.cboKey4.TabIndex = 8
        '
        'lblCont1
        '
        Me.lblCont1.AutoSize = True
        Me.lblCont1.Location = New System.Drawing.Point(12, 81)
        Me.lblCont1.Name = "lblCont1"
        Me.lblCont1.Text = "Cont 1"
        '
        'cboCont1Key0
        '
        Me.cboCont1Key0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key0.Location = New System.Drawing.Point(80, 78)
        Me.cboCont1Key0.Name = "cboCont1Key0"
        Me.cboCont1Key0.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key0.TabIndex = 9
        '
        'cboCont1Key1
        '
        Me.cboCont1Key1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key1.Location = New System.Drawing.Point(200, 78)
        Me.cboCont1Key1.Name = "cboCont1Key1"
        Me.cboCont1Key1.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key1.TabIndex = 10
        '
        'cboCont1Key2
        '
        Me.cboCont1Key2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key2.Location = New System.Drawing.Point(320, 78)
        Me.cboCont1Key2.Name = "cboCont1Key2"
        Me.cboCont1Key2.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key2.TabIndex = 11
        '
        'cboCont1Key3
        '
        Me.cboCont1Key3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key3.Location = New System.Drawing.Point(440, 78)
        Me.cboCont1Key3.Name = "cboCont1Key3"
        Me.cboCont1Key3.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key3.TabIndex = 12
        '
        'cboCont1Key4
        '
        Me.cboCont1Key4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key4.Location = New System.Drawing.Point(560, 78)
        Me.cboCont1Key4.Name = "cboCont1Key4"
        Me.cboCont1Key4.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key4.TabIndex = 13
        '
        'cboCont1Key5
        '
        Me.cboCont1Key5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont1Key5.Location = New System.Drawing.Point(680, 78)
        Me.cboCont1Key5.Name = "cboCont1Key5"
        Me.cboCont1Key5.Size = New System.Drawing.Size(112, 21)
        Me.cboCont1Key5.TabIndex = 14
        '
        'lblCont2
        '
        Me.lblCont2.AutoSize = True
        Me.lblCont2.Location = New System.Drawing.Point(12, 111)
        Me.lblCont2.Name = "lblCont2"
        Me.lblCont2.Text = "Cont 2"
        '
        'cboCont2Key0
        '
        Me.cboCont2Key0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key0.Location = New System.Drawing.Point(80, 108)
        Me.cboCont2Key0.Name = "cboCont2Key0"
        Me.cboCont2Key0.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key0.TabIndex = 15
        '
        'cboCont2Key1
        '
        Me.cboCont2Key1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key1.Location = New System.Drawing.Point(200, 108)
        Me.cboCont2Key1.Name = "cboCont2Key1"
        Me.cboCont2Key1.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key1.TabIndex = 16
        '
        'cboCont2Key2
        '
        Me.cboCont2Key2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key2.Location = New System.Drawing.Point(320, 108)
        Me.cboCont2Key2.Name = "cboCont2Key2"
        Me.cboCont2Key2.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key2.TabIndex = 17
        '
        'cboCont2Key3
        '
        Me.cboCont2Key3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key3.Location = New System.Drawing.Point(440, 108)
        Me.cboCont2Key3.Name = "cboCont2Key3"
        Me.cboCont2Key3.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key3.TabIndex = 18
        '
        'cboCont2Key4
        '
        Me.cboCont2Key4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key4.Location = New System.Drawing.Point(560, 108)
        Me.cboCont2Key4.Name = "cboCont2Key4"
        Me.cboCont2Key4.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key4.TabIndex = 19
        '
        'cboCont2Key5
        '
        Me.cboCont2Key5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont2Key5.Location = New System.Drawing.Point(680, 108)
        Me.cboCont2Key5.Name = "cboCont2Key5"
        Me.cboCont2Key5.Size = New System.Drawing.Size(112, 21)
        Me.cboCont2Key5.TabIndex = 20
        '
        'lblCont3
        '
        Me.lblCont3.AutoSize = True
        Me.lblCont3.Location = New System.Drawing.Point(12, 141)
        Me.lblCont3.Name = "lblCont3"
        Me.lblCont3.Text = "Cont 3"
        '
        'cboCont3Key0
        '
        Me.cboCont3Key0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key0.Location = New System.Drawing.Point(80, 138)
        Me.cboCont3Key0.Name = "cboCont3Key0"
        Me.cboCont3Key0.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key0.TabIndex = 21
        '
        'cboCont3Key1
        '
        Me.cboCont3Key1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key1.Location = New System.Drawing.Point(200, 138)
        Me.cboCont3Key1.Name = "cboCont3Key1"
        Me.cboCont3Key1.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key1.TabIndex = 22
        '
        'cboCont3Key2
        '
        Me.cboCont3Key2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key2.Location = New System.Drawing.Point(320, 138)
        Me.cboCont3Key2.Name = "cboCont3Key2"
        Me.cboCont3Key2.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key2.TabIndex = 23
        '
        'cboCont3Key3
        '
        Me.cboCont3Key3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key3.Location = New System.Drawing.Point(440, 138)
        Me.cboCont3Key3.Name = "cboCont3Key3"
        Me.cboCont3Key3.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key3.TabIndex = 24
        '
        'cboCont3Key4
        '
        Me.cboCont3Key4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key4.Location = New System.Drawing.Point(560, 138)
        Me.cboCont3Key4.Name = "cboCont3Key4"
        Me.cboCont3Key4.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key4.TabIndex = 25
        '
        'cboCont3Key5
        '
        Me.cboCont3Key5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont3Key5.Location = New System.Drawing.Point(680, 138)
        Me.cboCont3Key5.Name = "cboCont3Key5"
        Me.cboCont3Key5.Size = New System.Drawing.Size(112, 21)
        Me.cboCont3Key5.TabIndex = 26
        '
        'lblCont4
        '
        Me.lblCont4.AutoSize = True
        Me.lblCont4.Location = New System.Drawing.Point(12, 171)
        Me.lblCont4.Name = "lblCont4"
        Me.lblCont4.Text = "Cont 4"
        '
        'cboCont4Key0
        '
        Me.cboCont4Key0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key0.Location = New System.Drawing.Point(80, 168)
        Me.cboCont4Key0.Name = "cboCont4Key0"
        Me.cboCont4Key0.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key0.TabIndex = 27
        '
        'cboCont4Key1
        '
        Me.cboCont4Key1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key1.Location = New System.Drawing.Point(200, 168)
        Me.cboCont4Key1.Name = "cboCont4Key1"
        Me.cboCont4Key1.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key1.TabIndex = 28
        '
        'cboCont4Key2
        '
        Me.cboCont4Key2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key2.Location = New System.Drawing.Point(320, 168)
        Me.cboCont4Key2.Name = "cboCont4Key2"
        Me.cboCont4Key2.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key2.TabIndex = 29
        '
        'cboCont4Key3
        '
        Me.cboCont4Key3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key3.Location = New System.Drawing.Point(440, 168)
        Me.cboCont4Key3.Name = "cboCont4Key3"
        Me.cboCont4Key3.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key3.TabIndex = 30
        '
        'cboCont4Key4
        '
        Me.cboCont4Key4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key4.Location = New System.Drawing.Point(560, 168)
        Me.cboCont4Key4.Name = "cboCont4Key4"
        Me.cboCont4Key4.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key4.TabIndex = 31
        '
        'cboCont4Key5
        '
        Me.cboCont4Key5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCont4Key5.Location = New System.Drawing.Point(680, 168)
        Me.cboCont4Key5.Name = "cboCont4Key5"
        Me.cboCont4Key5.Size = New System.Drawing.Size(112, 21)
        Me.cboCont4Key5.TabIndex = 32
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(620, 206)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 33
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(710, 206)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 34
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmEditMacroExt
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(804, 241)
        Me.Controls.Add(Me.lblTiming)
        Me.Controls.Add(Me.rbPlain)
        Me.Controls.Add(Me.rbAtPress)
        Me.Controls.Add(Me.rbAtRelease)
        Me.Controls.Add(Me.lblContNum)
        Me.Controls.Add(Me.cboContNum)
        Me.Controls.Add(Me.lblMacro)
        Me.Controls.Add(Me.cboKey0)
        Me.Controls.Add(Me.cboKey1)
        Me.Controls.Add(Me.cboKey2)
        Me.Controls.Add(Me.cboKey3)
        Me.Controls.Add(Me.cboKey4)
        Me.Controls.Add(Me.lblCont1)
        Me.Controls.Add(Me.cboCont1Key0)
        Me.Controls.Add(Me.cboCont1Key1)
        Me.Controls.Add(Me.cboCont1Key2)
        Me.Controls.Add(Me.cboCont1Key3)
        Me.Controls.Add(Me.cboCont1Key4)
        Me.Controls.Add(Me.cboCont1Key5)
        Me.Controls.Add(Me.lblCont2)
        Me.Controls.Add(Me.cboCont2Key0)
        Me.Controls.Add(Me.cboCont2Key1)
        Me.Controls.Add(Me.cboCont2Key2)
        Me.Controls.Add(Me.cboCont2Key3)
        Me.Controls.Add(Me.cboCont2Key4)
        Me.Controls.Add(Me.cboCont2Key5)
        Me.Controls.Add(Me.lblCont3)
        Me.Controls.Add(Me.cboCont3Key0)
        Me.Controls.Add(Me.cboCont3Key1)
        Me.Controls.Add(Me.cboCont3Key2)
        Me.Controls.Add(Me.cboCont3Key3)
        Me.Controls.Add(Me.cboCont3Key4)
        Me.Controls.Add(Me.cboCont3Key5)
        Me.Controls.Add(Me.lblCont4)
        Me.Controls.Add(Me.cboCont4Key0)
        Me.Controls.Add(Me.cboCont4Key1)
        Me.Controls.Add(Me.cboCont4Key2)
        Me.Controls.Add(Me.cboCont4Key3)
        Me.Controls.Add(Me.cboCont4Key4)
        Me.Controls.Add(Me.cboCont4Key5)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEditMacroExt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Edit an Extended Macro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTiming As System.Windows.Forms.Label
    Friend WithEvents rbPlain As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtPress As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtRelease As System.Windows.Forms.RadioButton
    Friend WithEvents lblContNum As System.Windows.Forms.Label
    Friend WithEvents cboContNum As System.Windows.Forms.ComboBox
    Friend WithEvents lblMacro As System.Windows.Forms.Label
    Friend WithEvents cboKey0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboKey4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCont1 As System.Windows.Forms.Label
    Friend WithEvents cboCont1Key0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont1Key1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont1Key2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont1Key3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont1Key4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont1Key5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCont2 As System.Windows.Forms.Label
    Friend WithEvents cboCont2Key0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont2Key1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont2Key2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont2Key3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont2Key4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont2Key5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCont3 As System.Windows.Forms.Label
    Friend WithEvents cboCont3Key0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont3Key1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont3Key2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont3Key3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont3Key4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont3Key5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblCont4 As System.Windows.Forms.Label
    Friend WithEvents cboCont4Key0 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont4Key1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont4Key2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont4Key3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont4Key4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboCont4Key5 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class

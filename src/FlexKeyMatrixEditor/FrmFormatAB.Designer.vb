<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFormatAB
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
        Me.components = New System.ComponentModel.Container()
        Me.tabFAB = New System.Windows.Forms.TabControl()
        Me.tpgHeader = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.hexDebounceUpTime = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.hexReserved21 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved20 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexDebounceDownTime = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.hexReserved17 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved16 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved15 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved14 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved13 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved12 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved11 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved10 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.hexMfrData19 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData18 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData17 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData16 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData15 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData14 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData13 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData12 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData11 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData10 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData9 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData8 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData7 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData6 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData5 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData4 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData3 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData2 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData1 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved06 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved05 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved04 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved03 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved02 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved01 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexReserved00 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexMfrData0 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexFormatID = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.tpgSFunc = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.hexSuspendControl = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.hexEmergencyLEDAutoOffTime = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.hexSFuncReserved01 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved00 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexLEDInverted = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved17 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved16 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved15 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved14 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved13 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved12 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved11 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSFuncReserved10 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkPWMAutoKeyOn = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hexPWMAutoOffTime = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.hexPWMPowerOnLevel = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.hexPWMLevelTable15 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable14 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable13 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable12 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable11 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable10 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable09 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable08 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable07 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable06 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable05 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable04 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable03 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable02 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable01 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexPWMLevelTable00 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.hexPWMLevelNum = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.hexPWMPeriod = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.hexSCOGPOMask = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.hexSCOStateTable15 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable14 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable13 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable12 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable11 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable10 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable09 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable08 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable07 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable06 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable05 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable04 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable03 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable02 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable01 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.hexSCOStateTable00 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.hexSCOPowerOnState = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.hexSCOStateNum = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.hexGPOConfig1 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.hexGPOConfig0 = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.hexGPOPowerOnState = New FlexKeyMatrixEditor.UCHexTextBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboRFnMode = New System.Windows.Forms.ComboBox()
        Me.cboLFnMode = New System.Windows.Forms.ComboBox()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.tpgMatrix0 = New System.Windows.Forms.TabPage()
        Me.btnCopyToMatrix3 = New System.Windows.Forms.Button()
        Me.btnCopyToMatrix2 = New System.Windows.Forms.Button()
        Me.btnCopyToMatrix1 = New System.Windows.Forms.Button()
        Me.btnClearMatrix0 = New System.Windows.Forms.Button()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.UcfabMatrix0Key145 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key146 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key147 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key148 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key149 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key150 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key151 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key152 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key153 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key154 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key155 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key156 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key157 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key158 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key159 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key160 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key33 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key34 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key35 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key36 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key37 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key38 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key39 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key40 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key137 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key138 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key139 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key140 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key141 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key142 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key143 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key144 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key129 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key130 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key131 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key132 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key133 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key134 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key135 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key136 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key121 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key122 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key123 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key124 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key125 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key126 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key127 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key128 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key113 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key114 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key115 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key116 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key117 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key118 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key119 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key120 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key105 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key106 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key107 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key108 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key109 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key110 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key111 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key112 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key97 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key98 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key99 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key100 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key101 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key102 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key103 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key104 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key89 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key90 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key91 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key92 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key93 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key94 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key95 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key96 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key81 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key82 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key83 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key84 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key85 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key86 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key87 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key88 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key73 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key74 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key75 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key76 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key77 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key78 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key79 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key80 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key65 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key66 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key67 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key68 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key69 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key70 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key71 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key72 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key57 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key58 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key59 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key60 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key61 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key62 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key63 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key64 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key49 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key50 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key51 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key52 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key53 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key54 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key55 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key56 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key41 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key42 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key43 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key44 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key45 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key46 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key47 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key48 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key25 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key26 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key27 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key28 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key29 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key30 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key31 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key32 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key17 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key18 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key19 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key20 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key21 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key22 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key23 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key24 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key9 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key10 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key11 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key12 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key13 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key14 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key15 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key16 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key8 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key7 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key6 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key5 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key4 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key3 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key2 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.UcfabMatrix0Key1 = New FlexKeyMatrixEditor.UCFABMatrix0Key()
        Me.tpgMatrix1 = New System.Windows.Forms.TabPage()
        Me.btnClearMatrix1 = New System.Windows.Forms.Button()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.UcfabMatrix1Key145 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key146 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key147 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key148 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key149 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key150 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key151 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key152 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key153 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key154 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key155 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key156 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key157 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key158 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key159 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key160 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key137 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key138 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key139 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key140 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key141 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key142 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key143 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key144 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key129 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key130 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key131 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key132 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key133 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key134 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key135 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key136 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key121 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key122 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key123 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key124 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key125 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key126 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key127 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key128 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key113 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key114 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key115 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key116 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key117 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key118 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key119 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key120 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key105 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key106 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key107 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key108 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key109 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key110 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key111 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key112 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key97 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key98 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key99 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key100 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key101 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key102 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key103 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key104 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key89 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key90 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key91 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key92 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key93 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key94 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key95 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key96 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key81 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key82 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key83 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key84 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key85 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key86 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key87 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key88 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key73 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key74 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key75 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key76 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key77 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key78 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key79 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key80 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key65 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key66 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key67 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key68 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key69 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key70 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key71 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key72 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key57 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key58 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key59 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key60 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key61 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key62 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key63 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key64 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key49 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key50 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key51 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key52 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key53 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key54 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key55 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key56 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key41 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key42 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key43 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key44 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key45 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key46 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key47 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key48 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key33 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key34 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key35 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key36 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key37 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key38 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key39 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key40 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key25 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key26 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key27 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key28 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key29 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key30 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key31 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key32 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key17 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key18 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key19 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key20 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key21 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key22 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key23 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key24 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key9 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key10 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key11 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key12 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key13 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key14 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key15 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key16 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key8 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key7 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key6 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key5 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key4 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key3 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key2 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.UcfabMatrix1Key1 = New FlexKeyMatrixEditor.UCFABMatrix1Key()
        Me.tpgMatrix2 = New System.Windows.Forms.TabPage()
        Me.btnCopyMatrix2To3 = New System.Windows.Forms.Button()
        Me.btnClearMatrix2 = New System.Windows.Forms.Button()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.UcfabMatrix2Key145 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key146 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key147 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key148 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key149 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key150 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key151 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key152 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key153 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key154 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key155 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key156 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key157 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key158 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key159 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key160 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key137 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key138 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key139 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key140 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key141 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key142 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key143 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key144 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key129 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key130 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key131 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key132 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key133 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key134 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key135 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key136 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key121 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key122 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key123 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key124 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key125 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key126 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key127 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key128 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key113 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key114 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key115 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key116 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key117 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key118 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key119 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key120 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key105 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key106 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key107 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key108 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key109 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key110 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key111 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key112 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key97 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key98 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key99 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key100 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key101 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key102 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key103 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key104 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key89 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key90 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key91 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key92 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key93 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key94 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key95 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key96 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key81 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key82 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key83 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key84 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key85 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key86 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key87 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key88 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key73 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key74 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key75 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key76 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key77 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key78 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key79 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key80 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key65 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key66 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key67 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key68 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key69 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key70 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key71 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key72 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key57 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key58 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key59 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key60 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key61 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key62 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key63 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key64 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key49 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key50 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key51 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key52 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key53 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key54 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key55 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key56 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key41 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key42 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key43 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key44 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key45 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key46 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key47 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key48 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key33 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key34 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key35 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key36 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key37 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key38 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key39 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key40 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key25 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key26 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key27 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key28 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key29 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key30 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key31 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key32 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key17 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key18 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key19 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key20 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key21 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key22 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key23 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key24 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key9 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key10 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key11 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key12 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key13 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key14 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key15 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key16 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key8 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key7 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key6 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key5 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key4 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key3 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key2 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.UcfabMatrix2Key1 = New FlexKeyMatrixEditor.UCFABMatrix2Key()
        Me.tpgMatrix3 = New System.Windows.Forms.TabPage()
        Me.btnClearMatrix3 = New System.Windows.Forms.Button()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.UcfabMatrix3Key145 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key146 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key147 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key148 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key149 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key150 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key151 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key152 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key153 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key154 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key155 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key156 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key157 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key158 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key159 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key160 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key137 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key138 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key139 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key140 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key141 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key142 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key143 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key144 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key129 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key130 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key131 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key132 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key133 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key134 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key135 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key136 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key121 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key122 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key123 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key124 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key125 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key126 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key127 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key128 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key113 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key114 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key115 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key116 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key117 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key118 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key119 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key120 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key105 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key106 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key107 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key108 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key109 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key110 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key111 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key112 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key97 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key98 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key99 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key100 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key101 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key102 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key103 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key104 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key89 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key90 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key91 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key92 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key93 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key94 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key95 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key96 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key81 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key82 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key83 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key84 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key85 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key86 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key87 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key88 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key73 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key74 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key75 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key76 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key77 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key78 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key79 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key80 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key65 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key66 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key67 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key68 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key69 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key70 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key71 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key72 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key57 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key58 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key59 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key60 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key61 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key62 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key63 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key64 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key49 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key50 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key51 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key52 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key53 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key54 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key55 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key56 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key41 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key42 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key43 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key44 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key45 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key46 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key47 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key48 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key33 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key34 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key35 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key36 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key37 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key38 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key39 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key40 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key25 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key26 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key27 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key28 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key29 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key30 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key31 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key32 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key17 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key18 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key19 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key20 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key21 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key22 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key23 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key24 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key9 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key10 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key11 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key12 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key13 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key14 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key15 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key16 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key8 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key7 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key6 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key5 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key4 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key3 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key2 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.UcfabMatrix3Key1 = New FlexKeyMatrixEditor.UCFABMatrix3Key()
        Me.tpgMacroKeys0 = New System.Windows.Forms.TabPage()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey24 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey23 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey16 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey17 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey18 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey19 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey20 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey21 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey22 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey15 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey14 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey13 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey12 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey11 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey10 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey9 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey8 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey7 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey6 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey5 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey4 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey3 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey2 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey1 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys1 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey25 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey32 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey33 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey34 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey35 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey36 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey37 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey38 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey39 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey40 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey41 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey42 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey43 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey44 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey45 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey46 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey47 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey48 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys2 = New System.Windows.Forms.TabPage()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey26 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey27 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey28 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey29 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey30 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey31 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey49 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey50 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey51 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey52 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey53 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey54 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey55 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey56 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey57 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey58 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey59 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey60 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey61 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey62 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey63 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey64 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey65 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey66 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys3 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey67 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey68 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey69 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey70 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey71 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey72 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey73 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey74 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey75 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey76 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey77 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey78 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey79 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey80 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey81 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey82 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey83 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey84 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey85 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey86 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey87 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey88 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey89 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey90 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys4 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey91 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey92 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey93 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey94 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey95 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey96 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey97 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey98 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey99 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey100 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey101 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey102 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey103 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey104 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey105 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey106 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey107 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey108 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey109 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey110 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey111 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey112 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey113 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey114 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.tpgMacroKeys5 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.UcfabMacroKey118 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey119 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey120 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey121 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey122 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey123 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey124 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey125 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey126 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey127 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey128 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey129 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey130 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey131 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey132 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey133 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey134 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey135 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey136 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.UcfabMacroKey137 = New FlexKeyMatrixEditor.UCFABMacroKey()
        Me.InitializeHeaderAndSpecialFunctions()
        Me.InitializeSpecialFunctionsAndMatrix0()
        Me.InitializeMatrix0Keys()
        Me.InitializeMatrix1()
        Me.InitializeMatrix1KeysAndMatrix2()
        Me.InitializeMatrix2Keys()
        Me.InitializeMatrix2KeysAndMatrix3()
        Me.InitializeMatrix3KeysAndMacroKeys0()
        Me.InitializeMacroKeys1To4()
        Me.InitializeMacroKeys5AndForm()
    End Sub

    Friend WithEvents tabFAB As System.Windows.Forms.TabControl
    Friend WithEvents tpgHeader As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents hexDebounceUpTime As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents hexReserved21 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved20 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexDebounceDownTime As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents hexReserved17 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved16 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents hexMfrData19 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData18 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData17 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData16 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData9 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData8 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData7 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData6 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData5 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData4 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData3 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData2 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData1 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved06 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved05 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved04 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved03 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved02 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved01 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexReserved00 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexMfrData0 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexFormatID As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents tpgSFunc As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents hexSuspendControl As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents hexEmergencyLEDAutoOffTime As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents hexSFuncReserved01 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved00 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexLEDInverted As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved17 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved16 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSFuncReserved10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPWMAutoKeyOn As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hexPWMAutoOffTime As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents hexPWMPowerOnLevel As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents hexPWMLevelTable15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable09 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable08 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable07 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable06 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable05 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable04 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable03 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable02 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable01 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexPWMLevelTable00 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents hexPWMLevelNum As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents hexPWMPeriod As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents hexSCOGPOMask As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents hexSCOStateTable15 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable14 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable13 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable12 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable11 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable10 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable09 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable08 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable07 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable06 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable05 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable04 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable03 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable02 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable01 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents hexSCOStateTable00 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents hexSCOPowerOnState As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents hexSCOStateNum As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents hexGPOConfig1 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents hexGPOConfig0 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents hexGPOPowerOnState As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cboRFnMode As System.Windows.Forms.ComboBox
    Friend WithEvents cboLFnMode As System.Windows.Forms.ComboBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents tpgMatrix0 As System.Windows.Forms.TabPage
    Friend WithEvents btnCopyToMatrix3 As System.Windows.Forms.Button
    Friend WithEvents btnCopyToMatrix2 As System.Windows.Forms.Button
    Friend WithEvents btnCopyToMatrix1 As System.Windows.Forms.Button
    Friend WithEvents btnClearMatrix0 As System.Windows.Forms.Button
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix0Key145 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key146 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key147 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key148 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key149 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key150 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key151 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key152 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key153 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key154 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key155 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key156 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key157 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key158 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key159 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key160 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key33 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key34 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key35 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key36 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key37 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key38 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key39 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key40 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key137 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key138 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key139 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key140 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key141 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key142 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key143 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key144 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key129 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key130 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key131 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key132 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key133 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key134 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key135 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key136 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key121 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key122 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key123 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key124 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key125 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key126 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key127 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key128 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key113 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key114 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key115 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key116 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key117 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key118 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key119 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key120 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key105 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key106 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key107 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key108 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key109 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key110 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key111 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key112 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key97 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key98 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key99 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key100 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key101 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key102 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key103 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key104 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key89 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key90 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key91 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key92 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key93 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key94 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key95 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key96 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key81 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key82 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key83 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key84 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key85 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key86 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key87 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key88 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key73 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key74 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key75 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key76 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key77 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key78 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key79 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key80 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key65 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key66 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key67 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key68 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key69 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key70 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key71 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key72 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key57 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key58 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key59 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key60 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key61 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key62 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key63 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key64 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key49 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key50 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key51 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key52 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key53 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key54 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key55 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key56 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key41 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key42 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key43 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key44 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key45 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key46 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key47 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key48 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key25 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key26 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key27 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key28 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key29 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key30 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key31 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key32 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key17 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key18 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key19 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key20 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key21 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key22 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key23 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key24 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key9 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key10 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key11 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key12 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key13 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key14 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key15 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key16 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key8 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key7 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key6 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key5 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key4 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key3 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key2 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents UcfabMatrix0Key1 As FlexKeyMatrixEditor.UCFABMatrix0Key
    Friend WithEvents tpgMatrix1 As System.Windows.Forms.TabPage
    Friend WithEvents btnClearMatrix1 As System.Windows.Forms.Button
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix1Key145 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key146 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key147 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key148 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key149 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key150 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key151 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key152 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key153 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key154 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key155 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key156 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key157 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key158 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key159 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key160 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key137 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key138 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key139 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key140 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key141 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key142 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key143 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key144 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key129 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key130 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key131 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key132 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key133 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key134 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key135 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key136 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key121 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key122 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key123 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key124 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key125 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key126 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key127 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key128 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key113 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key114 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key115 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key116 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key117 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key118 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key119 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key120 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key105 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key106 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key107 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key108 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key109 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key110 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key111 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key112 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key97 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key98 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key99 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key100 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key101 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key102 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key103 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key104 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key89 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key90 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key91 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key92 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key93 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key94 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key95 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key96 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key81 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key82 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key83 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key84 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key85 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key86 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key87 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key88 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key73 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key74 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key75 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key76 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key77 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key78 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key79 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key80 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key65 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key66 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key67 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key68 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key69 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key70 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key71 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key72 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key57 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key58 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key59 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key60 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key61 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key62 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key63 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key64 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key49 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key50 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key51 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key52 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key53 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key54 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key55 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key56 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key41 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key42 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key43 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key44 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key45 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key46 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key47 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key48 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key33 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key34 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key35 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key36 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key37 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key38 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key39 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key40 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key25 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key26 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key27 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key28 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key29 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key30 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key31 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key32 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key17 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key18 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key19 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key20 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key21 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key22 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key23 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key24 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key9 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key10 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key11 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key12 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key13 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key14 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key15 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key16 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key8 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key7 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key6 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key5 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key4 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key3 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key2 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents UcfabMatrix1Key1 As FlexKeyMatrixEditor.UCFABMatrix1Key
    Friend WithEvents tpgMatrix2 As System.Windows.Forms.TabPage
    Friend WithEvents btnCopyMatrix2To3 As System.Windows.Forms.Button
    Friend WithEvents btnClearMatrix2 As System.Windows.Forms.Button
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix2Key145 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key146 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key147 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key148 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key149 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key150 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key151 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key152 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key153 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key154 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key155 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key156 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key157 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key158 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key159 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key160 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key137 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key138 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key139 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key140 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key141 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key142 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key143 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key144 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key129 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key130 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key131 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key132 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key133 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key134 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key135 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key136 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key121 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key122 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key123 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key124 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key125 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key126 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key127 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key128 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key113 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key114 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key115 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key116 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key117 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key118 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key119 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key120 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key105 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key106 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key107 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key108 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key109 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key110 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key111 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key112 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key97 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key98 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key99 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key100 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key101 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key102 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key103 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key104 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key89 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key90 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key91 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key92 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key93 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key94 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key95 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key96 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key81 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key82 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key83 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key84 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key85 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key86 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key87 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key88 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key73 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key74 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key75 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key76 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key77 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key78 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key79 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key80 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key65 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key66 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key67 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key68 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key69 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key70 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key71 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key72 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key57 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key58 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key59 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key60 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key61 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key62 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key63 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key64 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key49 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key50 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key51 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key52 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key53 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key54 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key55 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key56 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key41 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key42 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key43 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key44 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key45 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key46 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key47 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key48 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key33 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key34 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key35 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key36 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key37 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key38 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key39 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key40 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key25 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key26 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key27 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key28 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key29 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key30 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key31 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key32 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key17 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key18 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key19 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key20 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key21 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key22 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key23 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key24 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key9 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key10 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key11 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key12 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key13 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key14 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key15 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key16 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key8 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key7 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key6 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key5 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key4 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key3 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key2 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents UcfabMatrix2Key1 As FlexKeyMatrixEditor.UCFABMatrix2Key
    Friend WithEvents tpgMatrix3 As System.Windows.Forms.TabPage
    Friend WithEvents btnClearMatrix3 As System.Windows.Forms.Button
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents UcfabMatrix3Key145 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key146 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key147 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key148 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key149 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key150 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key151 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key152 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key153 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key154 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key155 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key156 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key157 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key158 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key159 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key160 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key137 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key138 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key139 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key140 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key141 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key142 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key143 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key144 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key129 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key130 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key131 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key132 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key133 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key134 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key135 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key136 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key121 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key122 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key123 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key124 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key125 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key126 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key127 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key128 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key113 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key114 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key115 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key116 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key117 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key118 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key119 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key120 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key105 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key106 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key107 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key108 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key109 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key110 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key111 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key112 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key97 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key98 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key99 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key100 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key101 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key102 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key103 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key104 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key89 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key90 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key91 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key92 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key93 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key94 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key95 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key96 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key81 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key82 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key83 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key84 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key85 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key86 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key87 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key88 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key73 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key74 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key75 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key76 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key77 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key78 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key79 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key80 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key65 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key66 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key67 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key68 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key69 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key70 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key71 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key72 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key57 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key58 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key59 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key60 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key61 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key62 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key63 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key64 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key49 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key50 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key51 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key52 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key53 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key54 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key55 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key56 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key41 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key42 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key43 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key44 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key45 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key46 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key47 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key48 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key33 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key34 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key35 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key36 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key37 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key38 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key39 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key40 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key25 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key26 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key27 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key28 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key29 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key30 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key31 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key32 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key17 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key18 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key19 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key20 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key21 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key22 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key23 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key24 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key9 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key10 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key11 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key12 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key13 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key14 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key15 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key16 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key8 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key7 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key6 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key5 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key4 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key3 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key2 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents UcfabMatrix3Key1 As FlexKeyMatrixEditor.UCFABMatrix3Key
    Friend WithEvents tpgMacroKeys0 As System.Windows.Forms.TabPage
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey24 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey23 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey16 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey17 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey18 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey19 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey20 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey21 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey22 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey15 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey14 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey13 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey12 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey11 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey10 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey9 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey8 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey7 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey6 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey5 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey4 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey3 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey2 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey1 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents tpgMacroKeys1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey25 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey32 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey33 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey34 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey35 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey36 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey37 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey38 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey39 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey40 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey41 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey42 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey43 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey44 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey45 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey46 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey47 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey48 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents tpgMacroKeys2 As System.Windows.Forms.TabPage
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey26 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey27 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey28 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey29 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey30 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey31 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey49 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey50 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey51 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey52 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey53 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey54 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey55 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey56 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey57 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey58 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey59 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey60 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey61 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey62 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey63 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey64 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey65 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey66 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents tpgMacroKeys3 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey67 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey68 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey69 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey70 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey71 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey72 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey73 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey74 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey75 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey76 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey77 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey78 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey79 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey80 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey81 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey82 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey83 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey84 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey85 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey86 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey87 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey88 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey89 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey90 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents tpgMacroKeys4 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey91 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey92 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey93 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey94 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey95 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey96 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey97 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey98 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey99 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey100 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey101 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey102 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey103 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey104 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey105 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey106 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey107 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey108 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey109 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey110 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey111 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey112 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey113 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey114 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents tpgMacroKeys5 As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents UcfabMacroKey118 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey119 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey120 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey121 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey122 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey123 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey124 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey125 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey126 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey127 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey128 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey129 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey130 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey131 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey132 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey133 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey134 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey135 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey136 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey137 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents UcfabMacroKey138 As FlexKeyMatrixEditor.UCFABMacroKey
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuImportMatrixFrom As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExitSeparator As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents UcHexTextBox31 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents UcHexTextBox32 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents UcHexTextBox33 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents UcHexTextBox34 As FlexKeyMatrixEditor.UCHexTextBox
    Friend WithEvents ImportFileDialog1 As System.Windows.Forms.OpenFileDialog

End Class

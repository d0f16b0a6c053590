<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents _optTime_4 As System.Windows.Forms.RadioButton
    Public WithEvents _optTime_3 As System.Windows.Forms.RadioButton
    Public WithEvents _optTime_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optTime_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optTime_0 As System.Windows.Forms.RadioButton
    Public WithEvents frmTimer As System.Windows.Forms.GroupBox
    Public WithEvents ckLF As System.Windows.Forms.CheckBox
    Public WithEvents ckCR As System.Windows.Forms.CheckBox
    Public WithEvents frmTerm As System.Windows.Forms.GroupBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents txtCount As System.Windows.Forms.TextBox
    Public WithEvents cmdCmdtstoff As System.Windows.Forms.Button
    Public WithEvents cmdCmdtst As System.Windows.Forms.Button
    Public WithEvents frmCmdLp As System.Windows.Forms.GroupBox
    Public WithEvents cmdIDNtstoff As System.Windows.Forms.Button
    Public WithEvents cmdIDNTst As System.Windows.Forms.Button
    Public WithEvents frmIDNLp As System.Windows.Forms.GroupBox
    Public WithEvents txtRev As System.Windows.Forms.TextBox
    Public WithEvents cmdCLS As System.Windows.Forms.Button
    Public WithEvents cmdRST As System.Windows.Forms.Button
    Public WithEvents frm4882 As System.Windows.Forms.GroupBox
    Public WithEvents ckRead As System.Windows.Forms.CheckBox
    Public WithEvents cmdSend As System.Windows.Forms.Button
    Public WithEvents combCmd As System.Windows.Forms.ComboBox
    Public WithEvents frmDevCmd As System.Windows.Forms.GroupBox
    Public WithEvents ckDispAll As System.Windows.Forms.CheckBox
    Public WithEvents ckByteCnt As System.Windows.Forms.CheckBox
    Public WithEvents ckAuto As System.Windows.Forms.CheckBox
    Public WithEvents cmdRead As System.Windows.Forms.Button
    Public WithEvents txtResults As System.Windows.Forms.TextBox
    Public WithEvents frmDevResp As System.Windows.Forms.GroupBox
    Public WithEvents cmdExit As System.Windows.Forms.Button
    Public WithEvents txtError As System.Windows.Forms.TextBox
    Public WithEvents cmdF As System.Windows.Forms.Button
    Public WithEvents cmdE As System.Windows.Forms.Button
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents ImageICS As System.Windows.Forms.PictureBox
    Public WithEvents lblCount As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents optTime As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ckLF = New System.Windows.Forms.CheckBox
        Me.ckCR = New System.Windows.Forms.CheckBox
        Me.cmdCmdtstoff = New System.Windows.Forms.Button
        Me.cmdCmdtst = New System.Windows.Forms.Button
        Me.cmdIDNtstoff = New System.Windows.Forms.Button
        Me.cmdIDNTst = New System.Windows.Forms.Button
        Me.cmdCLS = New System.Windows.Forms.Button
        Me.cmdRST = New System.Windows.Forms.Button
        Me.cmdSend = New System.Windows.Forms.Button
        Me.combCmd = New System.Windows.Forms.ComboBox
        Me.ckDispAll = New System.Windows.Forms.CheckBox
        Me.ckByteCnt = New System.Windows.Forms.CheckBox
        Me.ckAuto = New System.Windows.Forms.CheckBox
        Me.cmdRead = New System.Windows.Forms.Button
        Me.cmdF = New System.Windows.Forms.Button
        Me.cmdE = New System.Windows.Forms.Button
        Me.ckPrompt = New System.Windows.Forms.CheckBox
        Me.frmTimer = New System.Windows.Forms.GroupBox
        Me._optTime_4 = New System.Windows.Forms.RadioButton
        Me._optTime_3 = New System.Windows.Forms.RadioButton
        Me._optTime_2 = New System.Windows.Forms.RadioButton
        Me._optTime_1 = New System.Windows.Forms.RadioButton
        Me._optTime_0 = New System.Windows.Forms.RadioButton
        Me.frmTerm = New System.Windows.Forms.GroupBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtCount = New System.Windows.Forms.TextBox
        Me.frmCmdLp = New System.Windows.Forms.GroupBox
        Me.frmIDNLp = New System.Windows.Forms.GroupBox
        Me.txtRev = New System.Windows.Forms.TextBox
        Me.frm4882 = New System.Windows.Forms.GroupBox
        Me.frmDevCmd = New System.Windows.Forms.GroupBox
        Me.ckRead = New System.Windows.Forms.CheckBox
        Me.frmDevResp = New System.Windows.Forms.GroupBox
        Me.txtResults = New System.Windows.Forms.TextBox
        Me.cmdExit = New System.Windows.Forms.Button
        Me.txtError = New System.Windows.Forms.TextBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.ImageICS = New System.Windows.Forms.PictureBox
        Me.lblCount = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.optTime = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CB_COM = New System.Windows.Forms.ComboBox
        Me.cmdInit = New System.Windows.Forms.Button
        Me.frmTimer.SuspendLayout()
        Me.frmTerm.SuspendLayout()
        Me.frmCmdLp.SuspendLayout()
        Me.frmIDNLp.SuspendLayout()
        Me.frm4882.SuspendLayout()
        Me.frmDevCmd.SuspendLayout()
        Me.frmDevResp.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.ImageICS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ckLF
        '
        Me.ckLF.BackColor = System.Drawing.SystemColors.Control
        Me.ckLF.Checked = True
        Me.ckLF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLF.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckLF.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckLF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckLF.Location = New System.Drawing.Point(8, 48)
        Me.ckLF.Name = "ckLF"
        Me.ckLF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckLF.Size = New System.Drawing.Size(89, 17)
        Me.ckLF.TabIndex = 33
        Me.ckLF.Text = "Linefeed"
        Me.ToolTip1.SetToolTip(Me.ckLF, "Adds a Linfeed character to the end of the Device Comand string")
        Me.ckLF.UseVisualStyleBackColor = False
        '
        'ckCR
        '
        Me.ckCR.BackColor = System.Drawing.SystemColors.Control
        Me.ckCR.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckCR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckCR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckCR.Location = New System.Drawing.Point(8, 24)
        Me.ckCR.Name = "ckCR"
        Me.ckCR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckCR.Size = New System.Drawing.Size(97, 17)
        Me.ckCR.TabIndex = 32
        Me.ckCR.Text = "Carriage Return"
        Me.ToolTip1.SetToolTip(Me.ckCR, "Adds a Carriage Return character to Device Command string")
        Me.ckCR.UseVisualStyleBackColor = False
        '
        'cmdCmdtstoff
        '
        Me.cmdCmdtstoff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCmdtstoff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCmdtstoff.Enabled = False
        Me.cmdCmdtstoff.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCmdtstoff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCmdtstoff.Location = New System.Drawing.Point(120, 24)
        Me.cmdCmdtstoff.Name = "cmdCmdtstoff"
        Me.cmdCmdtstoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCmdtstoff.Size = New System.Drawing.Size(81, 25)
        Me.cmdCmdtstoff.TabIndex = 28
        Me.cmdCmdtstoff.Text = "Stop Loop"
        Me.ToolTip1.SetToolTip(Me.cmdCmdtstoff, "Stops comand test loop")
        Me.cmdCmdtstoff.UseVisualStyleBackColor = False
        '
        'cmdCmdtst
        '
        Me.cmdCmdtst.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCmdtst.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCmdtst.Enabled = False
        Me.cmdCmdtst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCmdtst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCmdtst.Location = New System.Drawing.Point(16, 24)
        Me.cmdCmdtst.Name = "cmdCmdtst"
        Me.cmdCmdtst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCmdtst.Size = New System.Drawing.Size(81, 25)
        Me.cmdCmdtst.TabIndex = 27
        Me.cmdCmdtst.Text = "Start Loop"
        Me.ToolTip1.SetToolTip(Me.cmdCmdtst, "Starts output loop using Device Command string")
        Me.cmdCmdtst.UseVisualStyleBackColor = False
        '
        'cmdIDNtstoff
        '
        Me.cmdIDNtstoff.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIDNtstoff.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIDNtstoff.Enabled = False
        Me.cmdIDNtstoff.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIDNtstoff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIDNtstoff.Location = New System.Drawing.Point(120, 24)
        Me.cmdIDNtstoff.Name = "cmdIDNtstoff"
        Me.cmdIDNtstoff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIDNtstoff.Size = New System.Drawing.Size(81, 25)
        Me.cmdIDNtstoff.TabIndex = 25
        Me.cmdIDNtstoff.Text = "Stop Loop"
        Me.ToolTip1.SetToolTip(Me.cmdIDNtstoff, "Stops IDN? test lop")
        Me.cmdIDNtstoff.UseVisualStyleBackColor = False
        '
        'cmdIDNTst
        '
        Me.cmdIDNTst.BackColor = System.Drawing.SystemColors.Control
        Me.cmdIDNTst.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdIDNTst.Enabled = False
        Me.cmdIDNTst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIDNTst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdIDNTst.Location = New System.Drawing.Point(16, 24)
        Me.cmdIDNTst.Name = "cmdIDNTst"
        Me.cmdIDNTst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdIDNTst.Size = New System.Drawing.Size(81, 25)
        Me.cmdIDNTst.TabIndex = 24
        Me.cmdIDNTst.Text = "Run Loop"
        Me.ToolTip1.SetToolTip(Me.cmdIDNTst, "Enables continuous IDN? testloop")
        Me.cmdIDNTst.UseVisualStyleBackColor = False
        '
        'cmdCLS
        '
        Me.cmdCLS.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCLS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCLS.Enabled = False
        Me.cmdCLS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCLS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCLS.Location = New System.Drawing.Point(6, 72)
        Me.cmdCLS.Name = "cmdCLS"
        Me.cmdCLS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCLS.Size = New System.Drawing.Size(73, 25)
        Me.cmdCLS.TabIndex = 21
        Me.cmdCLS.Text = "Send *CLS"
        Me.ToolTip1.SetToolTip(Me.cmdCLS, "Sends *CLS to the device")
        Me.cmdCLS.UseVisualStyleBackColor = False
        '
        'cmdRST
        '
        Me.cmdRST.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRST.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRST.Enabled = False
        Me.cmdRST.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRST.Location = New System.Drawing.Point(6, 40)
        Me.cmdRST.Name = "cmdRST"
        Me.cmdRST.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRST.Size = New System.Drawing.Size(73, 25)
        Me.cmdRST.TabIndex = 20
        Me.cmdRST.Text = "Send *RST"
        Me.ToolTip1.SetToolTip(Me.cmdRST, "Sends*RST to the device")
        Me.cmdRST.UseVisualStyleBackColor = False
        '
        'cmdSend
        '
        Me.cmdSend.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSend.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSend.Enabled = False
        Me.cmdSend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSend.Location = New System.Drawing.Point(312, 24)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSend.Size = New System.Drawing.Size(65, 25)
        Me.cmdSend.TabIndex = 18
        Me.cmdSend.Text = "Send"
        Me.ToolTip1.SetToolTip(Me.cmdSend, "Sends Device Command strings")
        Me.cmdSend.UseVisualStyleBackColor = False
        '
        'combCmd
        '
        Me.combCmd.BackColor = System.Drawing.SystemColors.Window
        Me.combCmd.Cursor = System.Windows.Forms.Cursors.Default
        Me.combCmd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combCmd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combCmd.Location = New System.Drawing.Point(8, 24)
        Me.combCmd.Name = "combCmd"
        Me.combCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combCmd.Size = New System.Drawing.Size(297, 22)
        Me.combCmd.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.combCmd, "Enter Device Command strings")
        '
        'ckDispAll
        '
        Me.ckDispAll.BackColor = System.Drawing.SystemColors.Control
        Me.ckDispAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckDispAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckDispAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckDispAll.Location = New System.Drawing.Point(8, 48)
        Me.ckDispAll.Name = "ckDispAll"
        Me.ckDispAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckDispAll.Size = New System.Drawing.Size(137, 17)
        Me.ckDispAll.TabIndex = 15
        Me.ckDispAll.Text = "Display All Characters"
        Me.ToolTip1.SetToolTip(Me.ckDispAll, "Displays all received characters")
        Me.ckDispAll.UseVisualStyleBackColor = False
        '
        'ckByteCnt
        '
        Me.ckByteCnt.BackColor = System.Drawing.SystemColors.Control
        Me.ckByteCnt.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckByteCnt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckByteCnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckByteCnt.Location = New System.Drawing.Point(8, 32)
        Me.ckByteCnt.Name = "ckByteCnt"
        Me.ckByteCnt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckByteCnt.Size = New System.Drawing.Size(145, 17)
        Me.ckByteCnt.TabIndex = 14
        Me.ckByteCnt.Text = "Display Character Count"
        Me.ToolTip1.SetToolTip(Me.ckByteCnt, "Displays number of received characters")
        Me.ckByteCnt.UseVisualStyleBackColor = False
        '
        'ckAuto
        '
        Me.ckAuto.BackColor = System.Drawing.SystemColors.Control
        Me.ckAuto.Checked = True
        Me.ckAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAuto.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckAuto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAuto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckAuto.Location = New System.Drawing.Point(8, 16)
        Me.ckAuto.Name = "ckAuto"
        Me.ckAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckAuto.Size = New System.Drawing.Size(89, 17)
        Me.ckAuto.TabIndex = 13
        Me.ckAuto.Text = "Auto Query"
        Me.ToolTip1.SetToolTip(Me.ckAuto, "Enables automatic read if command is a query")
        Me.ckAuto.UseVisualStyleBackColor = False
        '
        'cmdRead
        '
        Me.cmdRead.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRead.Location = New System.Drawing.Point(224, 16)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRead.Size = New System.Drawing.Size(153, 25)
        Me.cmdRead.TabIndex = 12
        Me.cmdRead.Text = "Read DeviceResponse"
        Me.ToolTip1.SetToolTip(Me.cmdRead, "Read serial RX buffer")
        Me.cmdRead.UseVisualStyleBackColor = False
        '
        'cmdF
        '
        Me.cmdF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdF.Enabled = False
        Me.cmdF.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdF.Location = New System.Drawing.Point(16, 71)
        Me.cmdF.Name = "cmdF"
        Me.cmdF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdF.Size = New System.Drawing.Size(57, 33)
        Me.cmdF.TabIndex = 7
        Me.cmdF.Text = "CNTL-F"
        Me.ToolTip1.SetToolTip(Me.cmdF, "Sends CNTL-F to disable echo for computer control")
        Me.cmdF.UseVisualStyleBackColor = False
        '
        'cmdE
        '
        Me.cmdE.BackColor = System.Drawing.SystemColors.Control
        Me.cmdE.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdE.Enabled = False
        Me.cmdE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdE.Location = New System.Drawing.Point(16, 32)
        Me.cmdE.Name = "cmdE"
        Me.cmdE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdE.Size = New System.Drawing.Size(57, 33)
        Me.cmdE.TabIndex = 6
        Me.cmdE.Text = "CNTL-E"
        Me.ToolTip1.SetToolTip(Me.cmdE, "Sends CNTL-E to enable device echo function")
        Me.cmdE.UseVisualStyleBackColor = False
        '
        'ckPrompt
        '
        Me.ckPrompt.AutoSize = True
        Me.ckPrompt.Checked = True
        Me.ckPrompt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckPrompt.Location = New System.Drawing.Point(168, 48)
        Me.ckPrompt.Name = "ckPrompt"
        Me.ckPrompt.Size = New System.Drawing.Size(216, 18)
        Me.ckPrompt.TabIndex = 16
        Me.ckPrompt.Text = "Expect Fabrikam Ready-for-Next-Msg prompt"
        Me.ToolTip1.SetToolTip(Me.ckPrompt, "Reads Rdy-for-next-msg prompt from Fabrikam interfaces")
        Me.ckPrompt.UseVisualStyleBackColor = True
        '
        'frmTimer
        '
        Me.frmTimer.BackColor = System.Drawing.SystemColors.Control
        Me.frmTimer.Controls.Add(Me._optTime_4)
        Me.frmTimer.Controls.Add(Me._optTime_3)
        Me.frmTimer.Controls.Add(Me._optTime_2)
        Me.frmTimer.Controls.Add(Me._optTime_1)
        Me.frmTimer.Controls.Add(Me._optTime_0)
        Me.frmTimer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTimer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTimer.Location = New System.Drawing.Point(18, 519)
        Me.frmTimer.Name = "frmTimer"
        Me.frmTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTimer.Size = New System.Drawing.Size(337, 41)
        Me.frmTimer.TabIndex = 34
        Me.frmTimer.TabStop = False
        Me.frmTimer.Text = "Timer Interval"
        '
        '_optTime_4
        '
        Me._optTime_4.BackColor = System.Drawing.SystemColors.Control
        Me._optTime_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTime_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTime_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTime.SetIndex(Me._optTime_4, CType(4, Short))
        Me._optTime_4.Location = New System.Drawing.Point(272, 16)
        Me._optTime_4.Name = "_optTime_4"
        Me._optTime_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTime_4.Size = New System.Drawing.Size(49, 17)
        Me._optTime_4.TabIndex = 39
        Me._optTime_4.Text = "1 sec"
        Me._optTime_4.UseVisualStyleBackColor = False
        '
        '_optTime_3
        '
        Me._optTime_3.BackColor = System.Drawing.SystemColors.Control
        Me._optTime_3.Checked = True
        Me._optTime_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTime_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTime_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTime.SetIndex(Me._optTime_3, CType(3, Short))
        Me._optTime_3.Location = New System.Drawing.Point(208, 16)
        Me._optTime_3.Name = "_optTime_3"
        Me._optTime_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTime_3.Size = New System.Drawing.Size(57, 17)
        Me._optTime_3.TabIndex = 38
        Me._optTime_3.TabStop = True
        Me._optTime_3.Text = "500 ms"
        Me._optTime_3.UseVisualStyleBackColor = False
        '
        '_optTime_2
        '
        Me._optTime_2.BackColor = System.Drawing.SystemColors.Control
        Me._optTime_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTime_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTime_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTime.SetIndex(Me._optTime_2, CType(2, Short))
        Me._optTime_2.Location = New System.Drawing.Point(144, 16)
        Me._optTime_2.Name = "_optTime_2"
        Me._optTime_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTime_2.Size = New System.Drawing.Size(57, 17)
        Me._optTime_2.TabIndex = 37
        Me._optTime_2.Text = "300 ms"
        Me._optTime_2.UseVisualStyleBackColor = False
        '
        '_optTime_1
        '
        Me._optTime_1.BackColor = System.Drawing.SystemColors.Control
        Me._optTime_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTime_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTime_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTime.SetIndex(Me._optTime_1, CType(1, Short))
        Me._optTime_1.Location = New System.Drawing.Point(80, 16)
        Me._optTime_1.Name = "_optTime_1"
        Me._optTime_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTime_1.Size = New System.Drawing.Size(57, 17)
        Me._optTime_1.TabIndex = 36
        Me._optTime_1.Text = "200 ms"
        Me._optTime_1.UseVisualStyleBackColor = False
        '
        '_optTime_0
        '
        Me._optTime_0.BackColor = System.Drawing.SystemColors.Control
        Me._optTime_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optTime_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optTime_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTime.SetIndex(Me._optTime_0, CType(0, Short))
        Me._optTime_0.Location = New System.Drawing.Point(16, 16)
        Me._optTime_0.Name = "_optTime_0"
        Me._optTime_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optTime_0.Size = New System.Drawing.Size(57, 17)
        Me._optTime_0.TabIndex = 35
        Me._optTime_0.Text = "100 ms"
        Me._optTime_0.UseVisualStyleBackColor = False
        '
        'frmTerm
        '
        Me.frmTerm.BackColor = System.Drawing.SystemColors.Control
        Me.frmTerm.Controls.Add(Me.ckLF)
        Me.frmTerm.Controls.Add(Me.ckCR)
        Me.frmTerm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmTerm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmTerm.Location = New System.Drawing.Point(18, 71)
        Me.frmTerm.Name = "frmTerm"
        Me.frmTerm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmTerm.Size = New System.Drawing.Size(129, 73)
        Me.frmTerm.TabIndex = 31
        Me.frmTerm.TabStop = False
        Me.frmTerm.Text = "      Terminators"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'txtCount
        '
        Me.txtCount.AcceptsReturn = True
        Me.txtCount.BackColor = System.Drawing.SystemColors.Window
        Me.txtCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCount.Location = New System.Drawing.Point(298, 407)
        Me.txtCount.MaxLength = 0
        Me.txtCount.Name = "txtCount"
        Me.txtCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCount.Size = New System.Drawing.Size(97, 20)
        Me.txtCount.TabIndex = 29
        Me.txtCount.Visible = False
        '
        'frmCmdLp
        '
        Me.frmCmdLp.BackColor = System.Drawing.SystemColors.Control
        Me.frmCmdLp.Controls.Add(Me.cmdCmdtstoff)
        Me.frmCmdLp.Controls.Add(Me.cmdCmdtst)
        Me.frmCmdLp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmCmdLp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmCmdLp.Location = New System.Drawing.Point(18, 455)
        Me.frmCmdLp.Name = "frmCmdLp"
        Me.frmCmdLp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmCmdLp.Size = New System.Drawing.Size(217, 57)
        Me.frmCmdLp.TabIndex = 26
        Me.frmCmdLp.TabStop = False
        Me.frmCmdLp.Text = "Device Command Loop"
        '
        'frmIDNLp
        '
        Me.frmIDNLp.BackColor = System.Drawing.SystemColors.Control
        Me.frmIDNLp.Controls.Add(Me.cmdIDNtstoff)
        Me.frmIDNLp.Controls.Add(Me.cmdIDNTst)
        Me.frmIDNLp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmIDNLp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIDNLp.Location = New System.Drawing.Point(18, 391)
        Me.frmIDNLp.Name = "frmIDNLp"
        Me.frmIDNLp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIDNLp.Size = New System.Drawing.Size(217, 57)
        Me.frmIDNLp.TabIndex = 23
        Me.frmIDNLp.TabStop = False
        Me.frmIDNLp.Text = "IDN Message Loop"
        '
        'txtRev
        '
        Me.txtRev.AcceptsReturn = True
        Me.txtRev.BackColor = System.Drawing.SystemColors.Menu
        Me.txtRev.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRev.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRev.Location = New System.Drawing.Point(391, 548)
        Me.txtRev.MaxLength = 0
        Me.txtRev.Name = "txtRev"
        Me.txtRev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRev.Size = New System.Drawing.Size(154, 13)
        Me.txtRev.TabIndex = 22
        '
        'frm4882
        '
        Me.frm4882.BackColor = System.Drawing.SystemColors.Control
        Me.frm4882.Controls.Add(Me.cmdCLS)
        Me.frm4882.Controls.Add(Me.cmdRST)
        Me.frm4882.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frm4882.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm4882.Location = New System.Drawing.Point(426, 207)
        Me.frm4882.Name = "frm4882"
        Me.frm4882.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm4882.Size = New System.Drawing.Size(89, 145)
        Me.frm4882.TabIndex = 19
        Me.frm4882.TabStop = False
        Me.frm4882.Text = "488.2 Commands"
        '
        'frmDevCmd
        '
        Me.frmDevCmd.BackColor = System.Drawing.SystemColors.Control
        Me.frmDevCmd.Controls.Add(Me.ckRead)
        Me.frmDevCmd.Controls.Add(Me.cmdSend)
        Me.frmDevCmd.Controls.Add(Me.combCmd)
        Me.frmDevCmd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDevCmd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDevCmd.Location = New System.Drawing.Point(18, 159)
        Me.frmDevCmd.Name = "frmDevCmd"
        Me.frmDevCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDevCmd.Size = New System.Drawing.Size(401, 73)
        Me.frmDevCmd.TabIndex = 16
        Me.frmDevCmd.TabStop = False
        Me.frmDevCmd.Text = "Device Command"
        '
        'ckRead
        '
        Me.ckRead.BackColor = System.Drawing.SystemColors.Control
        Me.ckRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.ckRead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ckRead.Location = New System.Drawing.Point(168, 48)
        Me.ckRead.Name = "ckRead"
        Me.ckRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ckRead.Size = New System.Drawing.Size(137, 17)
        Me.ckRead.TabIndex = 44
        Me.ckRead.Text = "Read Req'd after Send"
        Me.ckRead.UseVisualStyleBackColor = False
        '
        'frmDevResp
        '
        Me.frmDevResp.BackColor = System.Drawing.SystemColors.Control
        Me.frmDevResp.Controls.Add(Me.ckPrompt)
        Me.frmDevResp.Controls.Add(Me.ckDispAll)
        Me.frmDevResp.Controls.Add(Me.ckByteCnt)
        Me.frmDevResp.Controls.Add(Me.ckAuto)
        Me.frmDevResp.Controls.Add(Me.cmdRead)
        Me.frmDevResp.Controls.Add(Me.txtResults)
        Me.frmDevResp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmDevResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDevResp.Location = New System.Drawing.Point(18, 231)
        Me.frmDevResp.Name = "frmDevResp"
        Me.frmDevResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDevResp.Size = New System.Drawing.Size(401, 153)
        Me.frmDevResp.TabIndex = 10
        Me.frmDevResp.TabStop = False
        Me.frmDevResp.Text = "Device Response"
        '
        'txtResults
        '
        Me.txtResults.AcceptsReturn = True
        Me.txtResults.BackColor = System.Drawing.SystemColors.Window
        Me.txtResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResults.Location = New System.Drawing.Point(8, 72)
        Me.txtResults.MaxLength = 0
        Me.txtResults.Multiline = True
        Me.txtResults.Name = "txtResults"
        Me.txtResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResults.Size = New System.Drawing.Size(385, 73)
        Me.txtResults.TabIndex = 11
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(442, 508)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(73, 25)
        Me.cmdExit.TabIndex = 9
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'txtError
        '
        Me.txtError.AcceptsReturn = True
        Me.txtError.BackColor = System.Drawing.SystemColors.Window
        Me.txtError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtError.Enabled = False
        Me.txtError.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtError.Location = New System.Drawing.Point(18, 23)
        Me.txtError.MaxLength = 0
        Me.txtError.Multiline = True
        Me.txtError.Name = "txtError"
        Me.txtError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtError.Size = New System.Drawing.Size(497, 33)
        Me.txtError.TabIndex = 8
        Me.txtError.Visible = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.cmdF)
        Me.Frame3.Controls.Add(Me.cmdE)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(426, 71)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(89, 117)
        Me.Frame3.TabIndex = 5
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "   Send Control Char"
        '
        'ImageICS
        '
        Me.ImageICS.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageICS.Image = CType(resources.GetObject("ImageICS.Image"), System.Drawing.Image)
        Me.ImageICS.Location = New System.Drawing.Point(359, 433)
        Me.ImageICS.Name = "ImageICS"
        Me.ImageICS.Size = New System.Drawing.Size(156, 51)
        Me.ImageICS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageICS.TabIndex = 36
        Me.ImageICS.TabStop = False
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.SystemColors.Control
        Me.lblCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCount.Enabled = False
        Me.lblCount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCount.Location = New System.Drawing.Point(314, 383)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCount.Size = New System.Drawing.Size(65, 17)
        Me.lblCount.TabIndex = 30
        Me.lblCount.Text = "Loop Count"
        Me.lblCount.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(138, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(297, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fabrikam USB Keyboard Program"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_COM)
        Me.GroupBox1.Controls.Add(Me.cmdInit)
        Me.GroupBox1.Location = New System.Drawing.Point(162, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(233, 73)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Initialize COM Port"
        '
        'CB_COM
        '
        Me.CB_COM.FormattingEnabled = True
        Me.CB_COM.Items.AddRange(New Object() {"COM8", "COM7", "COM6", "COM5", "COM4", "COM3", "COM2", "COM1", "COM0"})
        Me.CB_COM.Location = New System.Drawing.Point(6, 29)
        Me.CB_COM.Name = "CB_COM"
        Me.CB_COM.Size = New System.Drawing.Size(84, 22)
        Me.CB_COM.TabIndex = 2
        Me.CB_COM.Text = "COM3"
        '
        'cmdInit
        '
        Me.cmdInit.Location = New System.Drawing.Point(121, 24)
        Me.cmdInit.Name = "cmdInit"
        Me.cmdInit.Size = New System.Drawing.Size(106, 30)
        Me.cmdInit.TabIndex = 1
        Me.cmdInit.Text = "Initialize"
        Me.cmdInit.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(543, 569)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmTimer)
        Me.Controls.Add(Me.frmTerm)
        Me.Controls.Add(Me.txtCount)
        Me.Controls.Add(Me.frmCmdLp)
        Me.Controls.Add(Me.frmIDNLp)
        Me.Controls.Add(Me.txtRev)
        Me.Controls.Add(Me.frm4882)
        Me.Controls.Add(Me.frmDevCmd)
        Me.Controls.Add(Me.frmDevResp)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.txtError)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.ImageICS)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(62, 123)
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fabrikam Serial Keyboard"
        Me.frmTimer.ResumeLayout(False)
        Me.frmTerm.ResumeLayout(False)
        Me.frmCmdLp.ResumeLayout(False)
        Me.frmIDNLp.ResumeLayout(False)
        Me.frm4882.ResumeLayout(False)
        Me.frmDevCmd.ResumeLayout(False)
        Me.frmDevResp.ResumeLayout(False)
        Me.frmDevResp.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        CType(Me.ImageICS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdInit As System.Windows.Forms.Button
    Friend WithEvents ckPrompt As System.Windows.Forms.CheckBox
    Friend WithEvents CB_COM As System.Windows.Forms.ComboBox
#End Region
End Class

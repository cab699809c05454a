Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DemoVB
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
	Public WithEvents Command18 As System.Windows.Forms.Button
	Public WithEvents Command17 As System.Windows.Forms.Button
	Public WithEvents BackSpace As System.Windows.Forms.Button
	Public WithEvents _EDesliga_1 As System.Windows.Forms.RadioButton
	Public WithEvents EcoSenha As System.Windows.Forms.RadioButton
	Public WithEvents EcoNormal As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Command15 As System.Windows.Forms.Button
	Public WithEvents _Command14_2 As System.Windows.Forms.Button
	Public WithEvents _Command13_2 As System.Windows.Forms.Button
	Public WithEvents _Command12_2 As System.Windows.Forms.Button
	Public WithEvents _Command9_2 As System.Windows.Forms.Button
	Public WithEvents _Command11_1 As System.Windows.Forms.Button
	Public WithEvents _Command10_1 As System.Windows.Forms.Button
	Public WithEvents _Command8_1 As System.Windows.Forms.Button
	Public WithEvents _Command7_1 As System.Windows.Forms.Button
	Public WithEvents _Command6_1 As System.Windows.Forms.Button
	Public WithEvents _Command5_0 As System.Windows.Forms.Button
	Public WithEvents _Command4_0 As System.Windows.Forms.Button
	Public WithEvents _Command3_0 As System.Windows.Forms.Button
	Public WithEvents _Command2_0 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _V_Desliga_4 As System.Windows.Forms.RadioButton
	Public WithEvents _V_Liga_4 As System.Windows.Forms.RadioButton
	Public WithEvents _VarreduraFrame_4 As System.Windows.Forms.GroupBox
	Public WithEvents _E_Liga_3 As System.Windows.Forms.RadioButton
	Public WithEvents _E_Desliga_3 As System.Windows.Forms.RadioButton
	Public WithEvents _ChaveOperFrame_3 As System.Windows.Forms.GroupBox
	Public WithEvents _L_Desliga_2 As System.Windows.Forms.RadioButton
	Public WithEvents _L_Liga_2 As System.Windows.Forms.RadioButton
	Public WithEvents _LcmbFrame_2 As System.Windows.Forms.GroupBox
	Public WithEvents _P_Liga_0 As System.Windows.Forms.RadioButton
	Public WithEvents _P_Desliga_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Pin_1 As System.Windows.Forms.GroupBox
	Public WithEvents M_Decrementa As System.Windows.Forms.RadioButton
	Public WithEvents M_Incrementa As System.Windows.Forms.RadioButton
	Public WithEvents Mensagem As System.Windows.Forms.GroupBox
	Public WithEvents _D_Desliga_1 As System.Windows.Forms.RadioButton
	Public WithEvents _D_Liga_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Display_0 As System.Windows.Forms.GroupBox
	Public WithEvents _Incrementa_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Decrementa_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame1_2 As System.Windows.Forms.Panel
	Public WithEvents _Desliga_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Liga_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame1_0 As System.Windows.Forms.Panel
	Public WithEvents _Pisca_1 As System.Windows.Forms.RadioButton
	Public WithEvents _NaoPisca_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame1_1 As System.Windows.Forms.Panel
	Public WithEvents Cursor_Renamed As System.Windows.Forms.GroupBox
	Public WithEvents EscreveUm As System.Windows.Forms.Button
	Public WithEvents ChaveOperFrame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command10 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command11 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command12 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command13 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command14 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command2 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command3 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command4 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command5 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command6 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command7 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command8 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Command9 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents D_Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents D_Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Decrementa As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Display As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents EDesliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents E_Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents E_Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents Incrementa As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents L_Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents L_Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents LcmbFrame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents NaoPisca As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents P_Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents P_Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents Pin As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Pisca As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents V_Desliga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents V_Liga As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents VarreduraFrame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager
		resources = New System.Resources.ResourceManager(GetType(DemoVB))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command18 = New System.Windows.Forms.Button
        Me.Command17 = New System.Windows.Forms.Button
        Me.BackSpace = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._EDesliga_1 = New System.Windows.Forms.RadioButton
        Me.EcoSenha = New System.Windows.Forms.RadioButton
        Me.EcoNormal = New System.Windows.Forms.RadioButton
        Me.Command15 = New System.Windows.Forms.Button
        Me._Command14_2 = New System.Windows.Forms.Button
        Me._Command13_2 = New System.Windows.Forms.Button
        Me._Command12_2 = New System.Windows.Forms.Button
        Me._Command9_2 = New System.Windows.Forms.Button
        Me._Command11_1 = New System.Windows.Forms.Button
        Me._Command10_1 = New System.Windows.Forms.Button
        Me._Command8_1 = New System.Windows.Forms.Button
        Me._Command7_1 = New System.Windows.Forms.Button
        Me._Command6_1 = New System.Windows.Forms.Button
        Me._Command5_0 = New System.Windows.Forms.Button
        Me._Command4_0 = New System.Windows.Forms.Button
        Me._Command3_0 = New System.Windows.Forms.Button
        Me._Command2_0 = New System.Windows.Forms.Button
        Me._Command1_0 = New System.Windows.Forms.Button
        Me._VarreduraFrame_4 = New System.Windows.Forms.GroupBox
        Me._V_Desliga_4 = New System.Windows.Forms.RadioButton
        Me._V_Liga_4 = New System.Windows.Forms.RadioButton
        Me._ChaveOperFrame_3 = New System.Windows.Forms.GroupBox
        Me._E_Liga_3 = New System.Windows.Forms.RadioButton
        Me._E_Desliga_3 = New System.Windows.Forms.RadioButton
        Me._LcmbFrame_2 = New System.Windows.Forms.GroupBox
        Me._L_Desliga_2 = New System.Windows.Forms.RadioButton
        Me._L_Liga_2 = New System.Windows.Forms.RadioButton
        Me._Pin_1 = New System.Windows.Forms.GroupBox
        Me._P_Liga_0 = New System.Windows.Forms.RadioButton
        Me._P_Desliga_0 = New System.Windows.Forms.RadioButton
        Me.Mensagem = New System.Windows.Forms.GroupBox
        Me.M_Decrementa = New System.Windows.Forms.RadioButton
        Me.M_Incrementa = New System.Windows.Forms.RadioButton
        Me._Display_0 = New System.Windows.Forms.GroupBox
        Me._D_Desliga_1 = New System.Windows.Forms.RadioButton
        Me._D_Liga_1 = New System.Windows.Forms.RadioButton
        Me._Frame1_2 = New System.Windows.Forms.Panel
        Me._Incrementa_2 = New System.Windows.Forms.RadioButton
        Me._Decrementa_2 = New System.Windows.Forms.RadioButton
        Me._Frame1_0 = New System.Windows.Forms.Panel
        Me._Desliga_0 = New System.Windows.Forms.RadioButton
        Me._Liga_0 = New System.Windows.Forms.RadioButton
        Me._Frame1_1 = New System.Windows.Forms.Panel
        Me._Pisca_1 = New System.Windows.Forms.RadioButton
        Me._NaoPisca_1 = New System.Windows.Forms.RadioButton
        Me.Cursor_Renamed = New System.Windows.Forms.GroupBox
        Me.EscreveUm = New System.Windows.Forms.Button
        Me.ChaveOperFrame = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command10 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command11 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command12 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command13 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command14 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command2 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command3 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command4 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command5 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command6 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command7 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command8 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.Command9 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.D_Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.D_Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Decrementa = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Display = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.EDesliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.E_Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.E_Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
        Me.Incrementa = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.L_Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.L_Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.LcmbFrame = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.NaoPisca = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.P_Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.P_Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Pin = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Pisca = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.V_Desliga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.V_Liga = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.VarreduraFrame = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Frame2.SuspendLayout()
        Me._VarreduraFrame_4.SuspendLayout()
        Me._ChaveOperFrame_3.SuspendLayout()
        Me._LcmbFrame_2.SuspendLayout()
        Me._Pin_1.SuspendLayout()
        Me.Mensagem.SuspendLayout()
        Me._Display_0.SuspendLayout()
        Me._Frame1_2.SuspendLayout()
        Me._Frame1_0.SuspendLayout()
        Me._Frame1_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.ChaveOperFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.D_Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Decrementa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EDesliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Incrementa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L_Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L_Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LcmbFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaoPisca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pisca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Desliga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Liga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VarreduraFrame, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Text = "DemoVB"
        Me.ClientSize = New System.Drawing.Size(551, 542)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Icon = CType(resources.GetObject("DemoVB.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "DemoVB"
        '
        'Command18
        '
        Me.Command18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command18.Text = "Limpa Linha 2"
        Me.Command18.Size = New System.Drawing.Size(121, 25)
        Me.Command18.Location = New System.Drawing.Point(424, 336)
        Me.Command18.TabIndex = 50
        Me.Command18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command18.BackColor = System.Drawing.SystemColors.Control
        Me.Command18.CausesValidation = True
        Me.Command18.Enabled = True
        Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command18.TabStop = True
        Me.Command18.Name = "Command18"
        '
        'Command17
        '
        Me.Command17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command17.Text = "Limpa Linha 1"
        Me.Command17.Size = New System.Drawing.Size(121, 25)
        Me.Command17.Location = New System.Drawing.Point(424, 296)
        Me.Command17.TabIndex = 49
        Me.Command17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command17.BackColor = System.Drawing.SystemColors.Control
        Me.Command17.CausesValidation = True
        Me.Command17.Enabled = True
        Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command17.TabStop = True
        Me.Command17.Name = "Command17"
        '
        'BackSpace
        '
        Me.BackSpace.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BackSpace.Text = "Back Space"
        Me.BackSpace.Size = New System.Drawing.Size(121, 25)
        Me.BackSpace.Location = New System.Drawing.Point(288, 296)
        Me.BackSpace.TabIndex = 48
        Me.BackSpace.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackSpace.BackColor = System.Drawing.SystemColors.Control
        Me.BackSpace.CausesValidation = True
        Me.BackSpace.Enabled = True
        Me.BackSpace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackSpace.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackSpace.TabStop = True
        Me.BackSpace.Name = "BackSpace"
        '
        'Frame2
        '
        Me.Frame2.Text = "Eco Local"
        Me.Frame2.Size = New System.Drawing.Size(113, 105)
        Me.Frame2.Location = New System.Drawing.Point(8, 416)
        Me.Frame2.TabIndex = 44
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Enabled = True
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Visible = True
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.Name = "Frame2"
        '
        '_EDesliga_1
        '
        Me._EDesliga_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._EDesliga_1.Text = "Desliga"
        Me._EDesliga_1.Size = New System.Drawing.Size(57, 13)
        Me._EDesliga_1.Location = New System.Drawing.Point(16, 80)
        Me._EDesliga_1.TabIndex = 47
        Me._EDesliga_1.Checked = True
        Me._EDesliga_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._EDesliga_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._EDesliga_1.BackColor = System.Drawing.SystemColors.Control
        Me._EDesliga_1.CausesValidation = True
        Me._EDesliga_1.Enabled = True
        Me._EDesliga_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._EDesliga_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._EDesliga_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._EDesliga_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._EDesliga_1.TabStop = True
        Me._EDesliga_1.Visible = True
        Me._EDesliga_1.Name = "_EDesliga_1"
        '
        'EcoSenha
        '
        Me.EcoSenha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EcoSenha.Text = "Senha"
        Me.EcoSenha.Size = New System.Drawing.Size(65, 25)
        Me.EcoSenha.Location = New System.Drawing.Point(16, 48)
        Me.EcoSenha.TabIndex = 46
        Me.EcoSenha.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcoSenha.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EcoSenha.BackColor = System.Drawing.SystemColors.Control
        Me.EcoSenha.CausesValidation = True
        Me.EcoSenha.Enabled = True
        Me.EcoSenha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EcoSenha.Cursor = System.Windows.Forms.Cursors.Default
        Me.EcoSenha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EcoSenha.Appearance = System.Windows.Forms.Appearance.Normal
        Me.EcoSenha.TabStop = True
        Me.EcoSenha.Checked = False
        Me.EcoSenha.Visible = True
        Me.EcoSenha.Name = "EcoSenha"
        '
        'EcoNormal
        '
        Me.EcoNormal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EcoNormal.Text = "Normal"
        Me.EcoNormal.Size = New System.Drawing.Size(81, 17)
        Me.EcoNormal.Location = New System.Drawing.Point(16, 24)
        Me.EcoNormal.TabIndex = 45
        Me.EcoNormal.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EcoNormal.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.EcoNormal.BackColor = System.Drawing.SystemColors.Control
        Me.EcoNormal.CausesValidation = True
        Me.EcoNormal.Enabled = True
        Me.EcoNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EcoNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.EcoNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EcoNormal.Appearance = System.Windows.Forms.Appearance.Normal
        Me.EcoNormal.TabStop = True
        Me.EcoNormal.Checked = False
        Me.EcoNormal.Visible = True
        Me.EcoNormal.Name = "EcoNormal"
        '
        'Command15
        '
        Me.Command15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command15.Text = "Sair"
        Me.Command15.Size = New System.Drawing.Size(73, 33)
        Me.Command15.Location = New System.Drawing.Point(384, 480)
        Me.Command15.TabIndex = 43
        Me.Command15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command15.BackColor = System.Drawing.SystemColors.Control
        Me.Command15.CausesValidation = True
        Me.Command15.Enabled = True
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.TabStop = True
        Me.Command15.Name = "Command15"
        '
        '_Command14_2
        '
        Me._Command14_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command14_2.Text = "Caracter especial"
        Me._Command14_2.Size = New System.Drawing.Size(121, 25)
        Me._Command14_2.Location = New System.Drawing.Point(424, 256)
        Me._Command14_2.TabIndex = 42
        Me._Command14_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command14_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command14_2.CausesValidation = True
        Me._Command14_2.Enabled = True
        Me._Command14_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command14_2.TabStop = True
        Me._Command14_2.Name = "_Command14_2"
        '
        '_Command13_2
        '
        Me._Command13_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command13_2.Text = "Escreve 80 caracteres"
        Me._Command13_2.Size = New System.Drawing.Size(121, 25)
        Me._Command13_2.Location = New System.Drawing.Point(424, 216)
        Me._Command13_2.TabIndex = 41
        Me._Command13_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command13_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command13_2.CausesValidation = True
        Me._Command13_2.Enabled = True
        Me._Command13_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command13_2.TabStop = True
        Me._Command13_2.Name = "_Command13_2"
        '
        '_Command12_2
        '
        Me._Command12_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command12_2.Text = "Resesta Teclado"
        Me._Command12_2.Size = New System.Drawing.Size(121, 25)
        Me._Command12_2.Location = New System.Drawing.Point(424, 176)
        Me._Command12_2.TabIndex = 40
        Me._Command12_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command12_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command12_2.CausesValidation = True
        Me._Command12_2.Enabled = True
        Me._Command12_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command12_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command12_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command12_2.TabStop = True
        Me._Command12_2.Name = "_Command12_2"
        '
        '_Command9_2
        '
        Me._Command9_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command9_2.Text = "Linha 1, Coluna 20"
        Me._Command9_2.Size = New System.Drawing.Size(121, 25)
        Me._Command9_2.Location = New System.Drawing.Point(424, 56)
        Me._Command9_2.TabIndex = 39
        Me._Command9_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command9_2.CausesValidation = True
        Me._Command9_2.Enabled = True
        Me._Command9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command9_2.TabStop = True
        Me._Command9_2.Name = "_Command9_2"
        '
        '_Command11_1
        '
        Me._Command11_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command11_1.Text = "Linha 2, Coluna 20"
        Me._Command11_1.Size = New System.Drawing.Size(121, 25)
        Me._Command11_1.Location = New System.Drawing.Point(424, 136)
        Me._Command11_1.TabIndex = 38
        Me._Command11_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command11_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command11_1.CausesValidation = True
        Me._Command11_1.Enabled = True
        Me._Command11_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command11_1.TabStop = True
        Me._Command11_1.Name = "_Command11_1"
        '
        '_Command10_1
        '
        Me._Command10_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command10_1.Text = "Linha 2, Coluna 1"
        Me._Command10_1.Size = New System.Drawing.Size(121, 25)
        Me._Command10_1.Location = New System.Drawing.Point(424, 96)
        Me._Command10_1.TabIndex = 37
        Me._Command10_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command10_1.CausesValidation = True
        Me._Command10_1.Enabled = True
        Me._Command10_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command10_1.TabStop = True
        Me._Command10_1.Name = "_Command10_1"
        '
        '_Command8_1
        '
        Me._Command8_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command8_1.Text = "Linha 1, Coluna 1"
        Me._Command8_1.Size = New System.Drawing.Size(121, 25)
        Me._Command8_1.Location = New System.Drawing.Point(424, 16)
        Me._Command8_1.TabIndex = 36
        Me._Command8_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command8_1.CausesValidation = True
        Me._Command8_1.Enabled = True
        Me._Command8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command8_1.TabStop = True
        Me._Command8_1.Name = "_Command8_1"
        '
        '_Command7_1
        '
        Me._Command7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command7_1.Text = "Escreve no centro"
        Me._Command7_1.Size = New System.Drawing.Size(121, 25)
        Me._Command7_1.Location = New System.Drawing.Point(288, 256)
        Me._Command7_1.TabIndex = 35
        Me._Command7_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command7_1.CausesValidation = True
        Me._Command7_1.Enabled = True
        Me._Command7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command7_1.TabStop = True
        Me._Command7_1.Name = "_Command7_1"
        '
        '_Command6_1
        '
        Me._Command6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command6_1.Text = "Mensagem <-"
        Me._Command6_1.Size = New System.Drawing.Size(121, 25)
        Me._Command6_1.Location = New System.Drawing.Point(288, 216)
        Me._Command6_1.TabIndex = 34
        Me._Command6_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command6_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command6_1.CausesValidation = True
        Me._Command6_1.Enabled = True
        Me._Command6_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command6_1.TabStop = True
        Me._Command6_1.Name = "_Command6_1"
        '
        '_Command5_0
        '
        Me._Command5_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command5_0.Text = "Mensagem ->"
        Me._Command5_0.Size = New System.Drawing.Size(121, 25)
        Me._Command5_0.Location = New System.Drawing.Point(288, 176)
        Me._Command5_0.TabIndex = 33
        Me._Command5_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command5_0.CausesValidation = True
        Me._Command5_0.Enabled = True
        Me._Command5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command5_0.TabStop = True
        Me._Command5_0.Name = "_Command5_0"
        '
        '_Command4_0
        '
        Me._Command4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command4_0.Text = "Cursor <-"
        Me._Command4_0.Size = New System.Drawing.Size(121, 25)
        Me._Command4_0.Location = New System.Drawing.Point(288, 136)
        Me._Command4_0.TabIndex = 32
        Me._Command4_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command4_0.CausesValidation = True
        Me._Command4_0.Enabled = True
        Me._Command4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command4_0.TabStop = True
        Me._Command4_0.Name = "_Command4_0"
        '
        '_Command3_0
        '
        Me._Command3_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command3_0.Text = "Cursor ->"
        Me._Command3_0.Size = New System.Drawing.Size(121, 25)
        Me._Command3_0.Location = New System.Drawing.Point(288, 96)
        Me._Command3_0.TabIndex = 31
        Me._Command3_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command3_0.CausesValidation = True
        Me._Command3_0.Enabled = True
        Me._Command3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command3_0.TabStop = True
        Me._Command3_0.Name = "_Command3_0"
        '
        '_Command2_0
        '
        Me._Command2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command2_0.Text = "Return Home"
        Me._Command2_0.Size = New System.Drawing.Size(121, 25)
        Me._Command2_0.Location = New System.Drawing.Point(288, 56)
        Me._Command2_0.TabIndex = 30
        Me._Command2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_0.CausesValidation = True
        Me._Command2_0.Enabled = True
        Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_0.TabStop = True
        Me._Command2_0.Name = "_Command2_0"
        '
        '_Command1_0
        '
        Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_0.Text = "Limpa Display"
        Me._Command1_0.Size = New System.Drawing.Size(121, 25)
        Me._Command1_0.Location = New System.Drawing.Point(288, 16)
        Me._Command1_0.TabIndex = 29
        Me._Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.CausesValidation = True
        Me._Command1_0.Enabled = True
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.TabStop = True
        Me._Command1_0.Name = "_Command1_0"
        '
        '_VarreduraFrame_4
        '
        Me._VarreduraFrame_4.Text = "Varredura"
        Me._VarreduraFrame_4.Size = New System.Drawing.Size(113, 73)
        Me._VarreduraFrame_4.Location = New System.Drawing.Point(144, 328)
        Me._VarreduraFrame_4.TabIndex = 26
        Me._VarreduraFrame_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._VarreduraFrame_4.BackColor = System.Drawing.SystemColors.Control
        Me._VarreduraFrame_4.Enabled = True
        Me._VarreduraFrame_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._VarreduraFrame_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._VarreduraFrame_4.Visible = True
        Me._VarreduraFrame_4.Padding = New System.Windows.Forms.Padding(0)
        Me._VarreduraFrame_4.Name = "_VarreduraFrame_4"
        '
        '_V_Desliga_4
        '
        Me._V_Desliga_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._V_Desliga_4.Text = "Desliga"
        Me._V_Desliga_4.Size = New System.Drawing.Size(73, 13)
        Me._V_Desliga_4.Location = New System.Drawing.Point(16, 48)
        Me._V_Desliga_4.TabIndex = 28
        Me._V_Desliga_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V_Desliga_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._V_Desliga_4.BackColor = System.Drawing.SystemColors.Control
        Me._V_Desliga_4.CausesValidation = True
        Me._V_Desliga_4.Enabled = True
        Me._V_Desliga_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._V_Desliga_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._V_Desliga_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V_Desliga_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._V_Desliga_4.TabStop = True
        Me._V_Desliga_4.Checked = False
        Me._V_Desliga_4.Visible = True
        Me._V_Desliga_4.Name = "_V_Desliga_4"
        '
        '_V_Liga_4
        '
        Me._V_Liga_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._V_Liga_4.Text = "Liga"
        Me._V_Liga_4.Size = New System.Drawing.Size(73, 13)
        Me._V_Liga_4.Location = New System.Drawing.Point(16, 24)
        Me._V_Liga_4.TabIndex = 27
        Me._V_Liga_4.Checked = True
        Me._V_Liga_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._V_Liga_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._V_Liga_4.BackColor = System.Drawing.SystemColors.Control
        Me._V_Liga_4.CausesValidation = True
        Me._V_Liga_4.Enabled = True
        Me._V_Liga_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._V_Liga_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._V_Liga_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._V_Liga_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._V_Liga_4.TabStop = True
        Me._V_Liga_4.Visible = True
        Me._V_Liga_4.Name = "_V_Liga_4"
        '
        '_ChaveOperFrame_3
        '
        Me._ChaveOperFrame_3.Text = "Chave Operador"
        Me._ChaveOperFrame_3.Size = New System.Drawing.Size(113, 73)
        Me._ChaveOperFrame_3.Location = New System.Drawing.Point(144, 224)
        Me._ChaveOperFrame_3.TabIndex = 23
        Me._ChaveOperFrame_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._ChaveOperFrame_3.BackColor = System.Drawing.SystemColors.Control
        Me._ChaveOperFrame_3.Enabled = True
        Me._ChaveOperFrame_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._ChaveOperFrame_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._ChaveOperFrame_3.Visible = True
        Me._ChaveOperFrame_3.Padding = New System.Windows.Forms.Padding(0)
        Me._ChaveOperFrame_3.Name = "_ChaveOperFrame_3"
        '
        '_E_Liga_3
        '
        Me._E_Liga_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._E_Liga_3.Text = "Liga"
        Me._E_Liga_3.Size = New System.Drawing.Size(73, 13)
        Me._E_Liga_3.Location = New System.Drawing.Point(16, 24)
        Me._E_Liga_3.TabIndex = 25
        Me._E_Liga_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._E_Liga_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._E_Liga_3.BackColor = System.Drawing.SystemColors.Control
        Me._E_Liga_3.CausesValidation = True
        Me._E_Liga_3.Enabled = True
        Me._E_Liga_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._E_Liga_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._E_Liga_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._E_Liga_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._E_Liga_3.TabStop = True
        Me._E_Liga_3.Checked = False
        Me._E_Liga_3.Visible = True
        Me._E_Liga_3.Name = "_E_Liga_3"
        '
        '_E_Desliga_3
        '
        Me._E_Desliga_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._E_Desliga_3.Text = "Desliga"
        Me._E_Desliga_3.Size = New System.Drawing.Size(73, 13)
        Me._E_Desliga_3.Location = New System.Drawing.Point(16, 48)
        Me._E_Desliga_3.TabIndex = 24
        Me._E_Desliga_3.Checked = True
        Me._E_Desliga_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._E_Desliga_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._E_Desliga_3.BackColor = System.Drawing.SystemColors.Control
        Me._E_Desliga_3.CausesValidation = True
        Me._E_Desliga_3.Enabled = True
        Me._E_Desliga_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._E_Desliga_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._E_Desliga_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._E_Desliga_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._E_Desliga_3.TabStop = True
        Me._E_Desliga_3.Visible = True
        Me._E_Desliga_3.Name = "_E_Desliga_3"
        '
        '_LcmbFrame_2
        '
        Me._LcmbFrame_2.Text = "Lcmb"
        Me._LcmbFrame_2.Size = New System.Drawing.Size(113, 73)
        Me._LcmbFrame_2.Location = New System.Drawing.Point(144, 112)
        Me._LcmbFrame_2.TabIndex = 20
        Me._LcmbFrame_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LcmbFrame_2.BackColor = System.Drawing.SystemColors.Control
        Me._LcmbFrame_2.Enabled = True
        Me._LcmbFrame_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LcmbFrame_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LcmbFrame_2.Visible = True
        Me._LcmbFrame_2.Padding = New System.Windows.Forms.Padding(0)
        Me._LcmbFrame_2.Name = "_LcmbFrame_2"
        '
        '_L_Desliga_2
        '
        Me._L_Desliga_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._L_Desliga_2.Text = "Desliga"
        Me._L_Desliga_2.Size = New System.Drawing.Size(73, 13)
        Me._L_Desliga_2.Location = New System.Drawing.Point(16, 48)
        Me._L_Desliga_2.TabIndex = 22
        Me._L_Desliga_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L_Desliga_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._L_Desliga_2.BackColor = System.Drawing.SystemColors.Control
        Me._L_Desliga_2.CausesValidation = True
        Me._L_Desliga_2.Enabled = True
        Me._L_Desliga_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L_Desliga_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L_Desliga_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L_Desliga_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._L_Desliga_2.TabStop = True
        Me._L_Desliga_2.Checked = False
        Me._L_Desliga_2.Visible = True
        Me._L_Desliga_2.Name = "_L_Desliga_2"
        '
        '_L_Liga_2
        '
        Me._L_Liga_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._L_Liga_2.Text = "Liga"
        Me._L_Liga_2.Size = New System.Drawing.Size(73, 13)
        Me._L_Liga_2.Location = New System.Drawing.Point(16, 24)
        Me._L_Liga_2.TabIndex = 21
        Me._L_Liga_2.Checked = True
        Me._L_Liga_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L_Liga_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._L_Liga_2.BackColor = System.Drawing.SystemColors.Control
        Me._L_Liga_2.CausesValidation = True
        Me._L_Liga_2.Enabled = True
        Me._L_Liga_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L_Liga_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L_Liga_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L_Liga_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._L_Liga_2.TabStop = True
        Me._L_Liga_2.Visible = True
        Me._L_Liga_2.Name = "_L_Liga_2"
        '
        '_Pin_1
        '
        Me._Pin_1.Text = "Pin"
        Me._Pin_1.Size = New System.Drawing.Size(113, 73)
        Me._Pin_1.Location = New System.Drawing.Point(144, 8)
        Me._Pin_1.TabIndex = 17
        Me._Pin_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Pin_1.BackColor = System.Drawing.SystemColors.Control
        Me._Pin_1.Enabled = True
        Me._Pin_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Pin_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Pin_1.Visible = True
        Me._Pin_1.Padding = New System.Windows.Forms.Padding(0)
        Me._Pin_1.Name = "_Pin_1"
        '
        '_P_Liga_0
        '
        Me._P_Liga_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._P_Liga_0.Text = "Liga"
        Me._P_Liga_0.Size = New System.Drawing.Size(73, 13)
        Me._P_Liga_0.Location = New System.Drawing.Point(16, 24)
        Me._P_Liga_0.TabIndex = 19
        Me._P_Liga_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._P_Liga_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._P_Liga_0.BackColor = System.Drawing.SystemColors.Control
        Me._P_Liga_0.CausesValidation = True
        Me._P_Liga_0.Enabled = True
        Me._P_Liga_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._P_Liga_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._P_Liga_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._P_Liga_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._P_Liga_0.TabStop = True
        Me._P_Liga_0.Checked = False
        Me._P_Liga_0.Visible = True
        Me._P_Liga_0.Name = "_P_Liga_0"
        '
        '_P_Desliga_0
        '
        Me._P_Desliga_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._P_Desliga_0.Text = "Desliga"
        Me._P_Desliga_0.Size = New System.Drawing.Size(73, 13)
        Me._P_Desliga_0.Location = New System.Drawing.Point(16, 48)
        Me._P_Desliga_0.TabIndex = 18
        Me._P_Desliga_0.Checked = True
        Me._P_Desliga_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._P_Desliga_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._P_Desliga_0.BackColor = System.Drawing.SystemColors.Control
        Me._P_Desliga_0.CausesValidation = True
        Me._P_Desliga_0.Enabled = True
        Me._P_Desliga_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._P_Desliga_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._P_Desliga_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._P_Desliga_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._P_Desliga_0.TabStop = True
        Me._P_Desliga_0.Visible = True
        Me._P_Desliga_0.Name = "_P_Desliga_0"
        '
        'Mensagem
        '
        Me.Mensagem.Text = "Mensagem"
        Me.Mensagem.Size = New System.Drawing.Size(113, 73)
        Me.Mensagem.Location = New System.Drawing.Point(8, 328)
        Me.Mensagem.TabIndex = 14
        Me.Mensagem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mensagem.BackColor = System.Drawing.SystemColors.Control
        Me.Mensagem.Enabled = True
        Me.Mensagem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mensagem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mensagem.Visible = True
        Me.Mensagem.Padding = New System.Windows.Forms.Padding(0)
        Me.Mensagem.Name = "Mensagem"
        '
        'M_Decrementa
        '
        Me.M_Decrementa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.M_Decrementa.Text = "Decrementa"
        Me.M_Decrementa.Size = New System.Drawing.Size(81, 17)
        Me.M_Decrementa.Location = New System.Drawing.Point(16, 48)
        Me.M_Decrementa.TabIndex = 16
        Me.M_Decrementa.Checked = True
        Me.M_Decrementa.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Decrementa.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.M_Decrementa.BackColor = System.Drawing.SystemColors.Control
        Me.M_Decrementa.CausesValidation = True
        Me.M_Decrementa.Enabled = True
        Me.M_Decrementa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M_Decrementa.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Decrementa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Decrementa.Appearance = System.Windows.Forms.Appearance.Normal
        Me.M_Decrementa.TabStop = True
        Me.M_Decrementa.Visible = True
        Me.M_Decrementa.Name = "M_Decrementa"
        '
        'M_Incrementa
        '
        Me.M_Incrementa.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.M_Incrementa.Text = "Incrementa"
        Me.M_Incrementa.Size = New System.Drawing.Size(81, 17)
        Me.M_Incrementa.Location = New System.Drawing.Point(16, 24)
        Me.M_Incrementa.TabIndex = 15
        Me.M_Incrementa.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Incrementa.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.M_Incrementa.BackColor = System.Drawing.SystemColors.Control
        Me.M_Incrementa.CausesValidation = True
        Me.M_Incrementa.Enabled = True
        Me.M_Incrementa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.M_Incrementa.Cursor = System.Windows.Forms.Cursors.Default
        Me.M_Incrementa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.M_Incrementa.Appearance = System.Windows.Forms.Appearance.Normal
        Me.M_Incrementa.TabStop = True
        Me.M_Incrementa.Checked = False
        Me.M_Incrementa.Visible = True
        Me.M_Incrementa.Name = "M_Incrementa"
        '
        '_Display_0
        '
        Me._Display_0.Text = "Display"
        Me._Display_0.Size = New System.Drawing.Size(113, 73)
        Me._Display_0.Location = New System.Drawing.Point(8, 240)
        Me._Display_0.TabIndex = 11
        Me._Display_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Display_0.BackColor = System.Drawing.SystemColors.Control
        Me._Display_0.Enabled = True
        Me._Display_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Display_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Display_0.Visible = True
        Me._Display_0.Padding = New System.Windows.Forms.Padding(0)
        Me._Display_0.Name = "_Display_0"
        '
        '_D_Desliga_1
        '
        Me._D_Desliga_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._D_Desliga_1.Text = "Desliga"
        Me._D_Desliga_1.Size = New System.Drawing.Size(73, 13)
        Me._D_Desliga_1.Location = New System.Drawing.Point(16, 48)
        Me._D_Desliga_1.TabIndex = 13
        Me._D_Desliga_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._D_Desliga_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._D_Desliga_1.BackColor = System.Drawing.SystemColors.Control
        Me._D_Desliga_1.CausesValidation = True
        Me._D_Desliga_1.Enabled = True
        Me._D_Desliga_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._D_Desliga_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._D_Desliga_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._D_Desliga_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._D_Desliga_1.TabStop = True
        Me._D_Desliga_1.Checked = False
        Me._D_Desliga_1.Visible = True
        Me._D_Desliga_1.Name = "_D_Desliga_1"
        '
        '_D_Liga_1
        '
        Me._D_Liga_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._D_Liga_1.Text = "Liga"
        Me._D_Liga_1.Size = New System.Drawing.Size(73, 13)
        Me._D_Liga_1.Location = New System.Drawing.Point(16, 24)
        Me._D_Liga_1.TabIndex = 12
        Me._D_Liga_1.Checked = True
        Me._D_Liga_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._D_Liga_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._D_Liga_1.BackColor = System.Drawing.SystemColors.Control
        Me._D_Liga_1.CausesValidation = True
        Me._D_Liga_1.Enabled = True
        Me._D_Liga_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._D_Liga_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._D_Liga_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._D_Liga_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._D_Liga_1.TabStop = True
        Me._D_Liga_1.Visible = True
        Me._D_Liga_1.Name = "_D_Liga_1"
        '
        '_Frame1_2
        '
        Me._Frame1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Frame1_2.Size = New System.Drawing.Size(97, 65)
        Me._Frame1_2.Location = New System.Drawing.Point(16, 152)
        Me._Frame1_2.TabIndex = 8
        Me._Frame1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_2.Enabled = True
        Me._Frame1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Frame1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_2.Visible = True
        Me._Frame1_2.Name = "_Frame1_2"
        '
        '_Incrementa_2
        '
        Me._Incrementa_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Incrementa_2.Text = "Incrementa"
        Me._Incrementa_2.Size = New System.Drawing.Size(81, 17)
        Me._Incrementa_2.Location = New System.Drawing.Point(8, 16)
        Me._Incrementa_2.TabIndex = 10
        Me._Incrementa_2.Checked = True
        Me._Incrementa_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Incrementa_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Incrementa_2.BackColor = System.Drawing.SystemColors.Control
        Me._Incrementa_2.CausesValidation = True
        Me._Incrementa_2.Enabled = True
        Me._Incrementa_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Incrementa_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Incrementa_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Incrementa_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Incrementa_2.TabStop = True
        Me._Incrementa_2.Visible = True
        Me._Incrementa_2.Name = "_Incrementa_2"
        '
        '_Decrementa_2
        '
        Me._Decrementa_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Decrementa_2.Text = "Decrementa"
        Me._Decrementa_2.Size = New System.Drawing.Size(81, 17)
        Me._Decrementa_2.Location = New System.Drawing.Point(8, 40)
        Me._Decrementa_2.TabIndex = 9
        Me._Decrementa_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Decrementa_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Decrementa_2.BackColor = System.Drawing.SystemColors.Control
        Me._Decrementa_2.CausesValidation = True
        Me._Decrementa_2.Enabled = True
        Me._Decrementa_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Decrementa_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Decrementa_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Decrementa_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Decrementa_2.TabStop = True
        Me._Decrementa_2.Checked = False
        Me._Decrementa_2.Visible = True
        Me._Decrementa_2.Name = "_Decrementa_2"
        '
        '_Frame1_0
        '
        Me._Frame1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Frame1_0.Size = New System.Drawing.Size(97, 65)
        Me._Frame1_0.Location = New System.Drawing.Point(16, 88)
        Me._Frame1_0.TabIndex = 5
        Me._Frame1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_0.Enabled = True
        Me._Frame1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_0.Visible = True
        Me._Frame1_0.Name = "_Frame1_0"
        '
        '_Desliga_0
        '
        Me._Desliga_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Desliga_0.Text = "Desliga"
        Me._Desliga_0.Size = New System.Drawing.Size(81, 17)
        Me._Desliga_0.Location = New System.Drawing.Point(8, 40)
        Me._Desliga_0.TabIndex = 7
        Me._Desliga_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Desliga_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Desliga_0.BackColor = System.Drawing.SystemColors.Control
        Me._Desliga_0.CausesValidation = True
        Me._Desliga_0.Enabled = True
        Me._Desliga_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Desliga_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Desliga_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Desliga_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Desliga_0.TabStop = True
        Me._Desliga_0.Checked = False
        Me._Desliga_0.Visible = True
        Me._Desliga_0.Name = "_Desliga_0"
        '
        '_Liga_0
        '
        Me._Liga_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Liga_0.Text = "Liga"
        Me._Liga_0.Size = New System.Drawing.Size(81, 17)
        Me._Liga_0.Location = New System.Drawing.Point(8, 16)
        Me._Liga_0.TabIndex = 6
        Me._Liga_0.Checked = True
        Me._Liga_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Liga_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Liga_0.BackColor = System.Drawing.SystemColors.Control
        Me._Liga_0.CausesValidation = True
        Me._Liga_0.Enabled = True
        Me._Liga_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Liga_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Liga_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Liga_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Liga_0.TabStop = True
        Me._Liga_0.Visible = True
        Me._Liga_0.Name = "_Liga_0"
        '
        '_Frame1_1
        '
        Me._Frame1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Frame1_1.Size = New System.Drawing.Size(97, 65)
        Me._Frame1_1.Location = New System.Drawing.Point(16, 24)
        Me._Frame1_1.TabIndex = 2
        Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_1.Enabled = True
        Me._Frame1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_1.Visible = True
        Me._Frame1_1.Name = "_Frame1_1"
        '
        '_Pisca_1
        '
        Me._Pisca_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Pisca_1.Text = "Pisca"
        Me._Pisca_1.Size = New System.Drawing.Size(81, 17)
        Me._Pisca_1.Location = New System.Drawing.Point(8, 16)
        Me._Pisca_1.TabIndex = 4
        Me._Pisca_1.Checked = True
        Me._Pisca_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Pisca_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._Pisca_1.BackColor = System.Drawing.SystemColors.Control
        Me._Pisca_1.CausesValidation = True
        Me._Pisca_1.Enabled = True
        Me._Pisca_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Pisca_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Pisca_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Pisca_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._Pisca_1.TabStop = True
        Me._Pisca_1.Visible = True
        Me._Pisca_1.Name = "_Pisca_1"
        '
        '_NaoPisca_1
        '
        Me._NaoPisca_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._NaoPisca_1.Text = "Não Pisca"
        Me._NaoPisca_1.Size = New System.Drawing.Size(81, 17)
        Me._NaoPisca_1.Location = New System.Drawing.Point(8, 40)
        Me._NaoPisca_1.TabIndex = 3
        Me._NaoPisca_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._NaoPisca_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._NaoPisca_1.BackColor = System.Drawing.SystemColors.Control
        Me._NaoPisca_1.CausesValidation = True
        Me._NaoPisca_1.Enabled = True
        Me._NaoPisca_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._NaoPisca_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NaoPisca_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaoPisca_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._NaoPisca_1.TabStop = True
        Me._NaoPisca_1.Checked = False
        Me._NaoPisca_1.Visible = True
        Me._NaoPisca_1.Name = "_NaoPisca_1"
        '
        'Cursor_Renamed
        '
        Me.Cursor_Renamed.Text = "Cursor"
        Me.Cursor_Renamed.Size = New System.Drawing.Size(113, 217)
        Me.Cursor_Renamed.Location = New System.Drawing.Point(8, 8)
        Me.Cursor_Renamed.TabIndex = 1
        Me.Cursor_Renamed.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cursor_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Cursor_Renamed.Enabled = True
        Me.Cursor_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cursor_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cursor_Renamed.Visible = True
        Me.Cursor_Renamed.Padding = New System.Windows.Forms.Padding(0)
        Me.Cursor_Renamed.Name = "Cursor_Renamed"
        '
        'EscreveUm
        '
        Me.EscreveUm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EscreveUm.Text = "Escreve 1 caracter"
        Me.EscreveUm.Size = New System.Drawing.Size(129, 49)
        Me.EscreveUm.Location = New System.Drawing.Point(352, 408)
        Me.EscreveUm.TabIndex = 0
        Me.EscreveUm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscreveUm.BackColor = System.Drawing.SystemColors.Control
        Me.EscreveUm.CausesValidation = True
        Me.EscreveUm.Enabled = True
        Me.EscreveUm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EscreveUm.Cursor = System.Windows.Forms.Cursors.Default
        Me.EscreveUm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EscreveUm.TabStop = True
        Me.EscreveUm.Name = "EscreveUm"
        Me.Controls.Add(Command18)
        Me.Controls.Add(Command17)
        Me.Controls.Add(BackSpace)
        Me.Controls.Add(Frame2)
        Me.Controls.Add(Command15)
        Me.Controls.Add(_Command14_2)
        Me.Controls.Add(_Command13_2)
        Me.Controls.Add(_Command12_2)
        Me.Controls.Add(_Command9_2)
        Me.Controls.Add(_Command11_1)
        Me.Controls.Add(_Command10_1)
        Me.Controls.Add(_Command8_1)
        Me.Controls.Add(_Command7_1)
        Me.Controls.Add(_Command6_1)
        Me.Controls.Add(_Command5_0)
        Me.Controls.Add(_Command4_0)
        Me.Controls.Add(_Command3_0)
        Me.Controls.Add(_Command2_0)
        Me.Controls.Add(_Command1_0)
        Me.Controls.Add(_VarreduraFrame_4)
        Me.Controls.Add(_ChaveOperFrame_3)
        Me.Controls.Add(_LcmbFrame_2)
        Me.Controls.Add(_Pin_1)
        Me.Controls.Add(Mensagem)
        Me.Controls.Add(_Display_0)
        Me.Controls.Add(_Frame1_2)
        Me.Controls.Add(_Frame1_0)
        Me.Controls.Add(_Frame1_1)
        Me.Controls.Add(Cursor_Renamed)
        Me.Controls.Add(EscreveUm)
        Me.Frame2.Controls.Add(_EDesliga_1)
        Me.Frame2.Controls.Add(EcoSenha)
        Me.Frame2.Controls.Add(EcoNormal)
        Me._VarreduraFrame_4.Controls.Add(_V_Desliga_4)
        Me._VarreduraFrame_4.Controls.Add(_V_Liga_4)
        Me._ChaveOperFrame_3.Controls.Add(_E_Liga_3)
        Me._ChaveOperFrame_3.Controls.Add(_E_Desliga_3)
        Me._LcmbFrame_2.Controls.Add(_L_Desliga_2)
        Me._LcmbFrame_2.Controls.Add(_L_Liga_2)
        Me._Pin_1.Controls.Add(_P_Liga_0)
        Me._Pin_1.Controls.Add(_P_Desliga_0)
        Me.Mensagem.Controls.Add(M_Decrementa)
        Me.Mensagem.Controls.Add(M_Incrementa)
        Me._Display_0.Controls.Add(_D_Desliga_1)
        Me._Display_0.Controls.Add(_D_Liga_1)
        Me._Frame1_2.Controls.Add(_Incrementa_2)
        Me._Frame1_2.Controls.Add(_Decrementa_2)
        Me._Frame1_0.Controls.Add(_Desliga_0)
        Me._Frame1_0.Controls.Add(_Liga_0)
        Me._Frame1_1.Controls.Add(_Pisca_1)
        Me._Frame1_1.Controls.Add(_NaoPisca_1)
        Me.ChaveOperFrame.SetIndex(_ChaveOperFrame_3, CType(3, Short))
        Me.Command1.SetIndex(_Command1_0, CType(0, Short))
        Me.Command10.SetIndex(_Command10_1, CType(1, Short))
        Me.Command11.SetIndex(_Command11_1, CType(1, Short))
        Me.Command12.SetIndex(_Command12_2, CType(2, Short))
        Me.Command13.SetIndex(_Command13_2, CType(2, Short))
        Me.Command14.SetIndex(_Command14_2, CType(2, Short))
        Me.Command2.SetIndex(_Command2_0, CType(0, Short))
        Me.Command3.SetIndex(_Command3_0, CType(0, Short))
        Me.Command4.SetIndex(_Command4_0, CType(0, Short))
        Me.Command5.SetIndex(_Command5_0, CType(0, Short))
        Me.Command6.SetIndex(_Command6_1, CType(1, Short))
        Me.Command7.SetIndex(_Command7_1, CType(1, Short))
        Me.Command8.SetIndex(_Command8_1, CType(1, Short))
        Me.Command9.SetIndex(_Command9_2, CType(2, Short))
        Me.D_Desliga.SetIndex(_D_Desliga_1, CType(1, Short))
        Me.D_Liga.SetIndex(_D_Liga_1, CType(1, Short))
        Me.Decrementa.SetIndex(_Decrementa_2, CType(2, Short))
        Me.Desliga.SetIndex(_Desliga_0, CType(0, Short))
        Me.Display.SetIndex(_Display_0, CType(0, Short))
        Me.EDesliga.SetIndex(_EDesliga_1, CType(1, Short))
        Me.E_Desliga.SetIndex(_E_Desliga_3, CType(3, Short))
        Me.E_Liga.SetIndex(_E_Liga_3, CType(3, Short))
        Me.Frame1.SetIndex(_Frame1_2, CType(2, Short))
        Me.Frame1.SetIndex(_Frame1_0, CType(0, Short))
        Me.Frame1.SetIndex(_Frame1_1, CType(1, Short))
        Me.Incrementa.SetIndex(_Incrementa_2, CType(2, Short))
        Me.L_Desliga.SetIndex(_L_Desliga_2, CType(2, Short))
        Me.L_Liga.SetIndex(_L_Liga_2, CType(2, Short))
        Me.LcmbFrame.SetIndex(_LcmbFrame_2, CType(2, Short))
        Me.Liga.SetIndex(_Liga_0, CType(0, Short))
        Me.NaoPisca.SetIndex(_NaoPisca_1, CType(1, Short))
        Me.P_Desliga.SetIndex(_P_Desliga_0, CType(0, Short))
        Me.P_Liga.SetIndex(_P_Liga_0, CType(0, Short))
        Me.Pin.SetIndex(_Pin_1, CType(1, Short))
        Me.Pisca.SetIndex(_Pisca_1, CType(1, Short))
        Me.V_Desliga.SetIndex(_V_Desliga_4, CType(4, Short))
        Me.V_Liga.SetIndex(_V_Liga_4, CType(4, Short))
        Me.VarreduraFrame.SetIndex(_VarreduraFrame_4, CType(4, Short))
        CType(Me.VarreduraFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pisca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaoPisca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LcmbFrame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L_Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.L_Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Incrementa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.E_Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EDesliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Decrementa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_Liga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.D_Desliga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChaveOperFrame, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me._VarreduraFrame_4.ResumeLayout(False)
        Me._ChaveOperFrame_3.ResumeLayout(False)
        Me._LcmbFrame_2.ResumeLayout(False)
        Me._Pin_1.ResumeLayout(False)
        Me.Mensagem.ResumeLayout(False)
        Me._Display_0.ResumeLayout(False)
        Me._Frame1_2.ResumeLayout(False)
        Me._Frame1_0.ResumeLayout(False)
        Me._Frame1_1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class

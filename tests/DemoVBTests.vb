<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the form DemoVB as the program builds it, one test a job, and reads what each job sent to
''' the terminal in the lines that the FTLIB stand-in appends to the file that FTLIB_LOG names.
''' </summary>
Public Class DemoVBTests
	Implements IDisposable

	''' <summary>
	''' GetTempFileName creates a new empty file for each test instance, so the log starts at zero
	''' lines and only this test's output lands in it.
	''' </summary>
	Private ReadOnly Log As String = Path.GetTempFileName()
	Private ReadOnly Form As DemoVB

	''' <summary>
	''' The order matters: FTLIB_LOG must be set and the terminal reset before New DemoVB, because
	''' building and showing the form already writes lines;
	''' StartOpensTheFormWhichSendsMensagemDecrementa reads exactly those lines.
	''' </summary>
	Public Sub New()
		Environment.SetEnvironmentVariable("FTLIB_LOG", Log)
		' The terminal is one for the whole process: each test starts it from its reset state.
		FTLIB.Inicializa()
		Form = New DemoVB()
		Form.Show()
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		Form.Dispose()
		' Lets the window go, so that the test that presses Sair finds only the program's own.
		Application.DoEvents()
		' The file is deleted only after the form is disposed, so nothing still writes to it.
		File.Delete(Log)
	End Sub

	''' <summary>The lines that the terminal wrote while Action ran.</summary>
	Private Function Sent(ByVal Action As Action) As String()
		' Counting the lines first and skipping them afterwards returns only what Action appended;
		' for example, 2 lines before and 3 after gives one line. This relies on the log only ever
		' growing.
		Dim Before As Integer = File.ReadAllLines(Log).Length
		Action()
		Return File.ReadAllLines(Log).Skip(Before).ToArray()
	End Function

	Private Function Press(ByVal Button As Button) As String()
		' PerformClick runs the button's Click handlers synchronously, so every line they write is
		' already in the file when Sent reads it again.
		Return Sent(AddressOf Button.PerformClick)
	End Function

	''' <summary>The two lines of 20 shown characters as the stand-in writes them.</summary>
	Private Shared Function Shows(ByVal Line1 As String, ByVal Line2 As String) As String
		' PadRight fills each line out to 20 characters without cutting longer text; Shows("A",
		' "") yields 1:"A" plus 19 spaces, then 2:" followed by 20 spaces.
		Return "1:""" & Line1.PadRight(20) & """ 2:""" & Line2.PadRight(20) & """"
	End Function

	''' <summary>Selects Choice and checks that it alone sent Expected, which left the terminal's Mode.</summary>
	Private Sub AssertChoice(ByVal Choice As RadioButton, ByVal Expected As String, ByVal Mode As String)
		' WinForms raises CheckedChanged only when Checked actually changes, so choosing the
		' option already selected writes nothing and Assert.Single fails; callers must pick a new
		' option each time.
		Dim Lines As String() = Sent(Sub() Choice.Checked = True)
		Assert.Single(Lines)
		' The space after the command keeps a name from matching a longer command that shares its
		' start.
		Assert.StartsWith(Expected & " ", Lines(0))
		Assert.EndsWith(" " & Mode, Lines(0))
	End Sub

	<Fact> Public Sub StartOpensTheFormWhichSendsMensagemDecrementa()
		Assert.True(Form.Visible)
		Assert.Equal("DemoVB", Form.Text)
		Assert.Equal(16, Form.Icon.Width)
		Dim Lines As String() = File.ReadAllLines(Log)
		' The second of the two start lines shows that the form leaves the message direction
		' decrementing.
		Assert.Equal(2, Lines.Length)
		Assert.StartsWith("DECREMENTA_MENSAGEM() ", Lines(1))
		Assert.EndsWith(" incrementa_mensagem=0", Lines(1))
	End Sub

	<Fact> Public Sub LimpaDisplayClearsTheDisplay()
		Press(Form.EscreveUm)
		' EscreveUm first puts "A" on the display, so the clear has something to remove.
		Assert.Equal({"CLD() " & Shows("", "") & " cursor=1,1"}, Press(Form._Command1_0))
	End Sub

	<Fact> Public Sub ReturnHomeTakesTheCursorHome()
		Press(Form.EscreveUm)
		' Unlike CLD, this keeps the "A" and only moves the cursor from 1,2 back to 1,1.
		Assert.Equal({"CURSOR_INICIO() " & Shows("A", "") & " cursor=1,1"}, Press(Form._Command2_0))
	End Sub

	<Fact> Public Sub CursorArrowsMoveTheCursor()
		' The two presses depend on this order: on an empty display the cursor goes from 1,1 to
		' 1,2 and back.
		Assert.Equal({"CURSOR_DIREITA() " & Shows("", "") & " cursor=1,2"}, Press(Form._Command3_0))
		Assert.Equal({"CURSOR_ESQUERDA() " & Shows("", "") & " cursor=1,1"}, Press(Form._Command4_0))
	End Sub

	<Fact> Public Sub MensagemArrowsShiftTheShownText()
		Press(Form.EscreveUm)
		' Shifting right shows " A" while the cursor stays at 1,2; shifting left restores "A".
		Assert.Equal({"MENSAGEM_DIREITA() " & Shows(" A", "") & " cursor=1,2"}, Press(Form._Command5_0))
		Assert.Equal({"MENSAGEM_ESQUERDA() " & Shows("A", "") & " cursor=1,2"}, Press(Form._Command6_1))
	End Sub

	<Fact> Public Sub EscreveNoCentroClearsThenCentresTheText()
		Press(Form.EscreveUm)
		' The centred text fills all 20 columns, so the cursor ends at 1,21, one past the last
		' column.
		Dim Lines As String() = Press(Form._Command7_1)
		Assert.Equal("CLD() " & Shows("", "") & " cursor=1,1", Lines(0))
		Assert.Equal("DISP_CENTER(1, ""ABCDEFGHIJKLMNOPQRST"") " & Shows("ABCDEFGHIJKLMNOPQRST", "") & " cursor=1,21", Lines(1))
		Assert.Equal(2, Lines.Length)
	End Sub

	<Fact> Public Sub LinhaColunaButtonsMoveTheCursorThere()
		' Each press goes to one corner of the 2 by 20 display, and the reported cursor matches
		' the requested line and column.
		Assert.Equal({"GOTOLC(1, 20) " & Shows("", "") & " cursor=1,20"}, Press(Form._Command9_2))
		Assert.Equal({"GOTOLC(1, 1) " & Shows("", "") & " cursor=1,1"}, Press(Form._Command8_1))
		Assert.Equal({"GOTOLC(2, 1) " & Shows("", "") & " cursor=2,1"}, Press(Form._Command10_1))
		Assert.Equal({"GOTOLC(2, 20) " & Shows("", "") & " cursor=2,20"}, Press(Form._Command11_1))
	End Sub

	<Fact> Public Sub ResestaTecladoAtStartSendsResetAlone()
		Press(Form.EscreveUm)
		' With every option still at its start value, reset alone is sent, and it also clears the
		' "A".
		Assert.Equal({"RESET() " & Shows("", "") & " cursor=1,1"}, Press(Form._Command12_2))
	End Sub

	<Fact> Public Sub ResestaTecladoSendsAgainTheOptionsNotAtTheirStartValue()
		Form._P_Liga_0.Checked = True
		Form._NaoPisca_1.Checked = True
		Form._D_Desliga_1.Checked = True
		Form.EcoSenha.Checked = True
		Dim Lines As String() = Press(Form._Command12_2)
		Assert.Equal({"RESET()", "TEC_EXTERNO(0)", "CURSOR_PISCANTE()", "C_DISPLAY(1)", "ECO_NORMAL(0)", "ECO_SENHA(0)"}, Lines.Select(Function(Line) Line.Split(" "c)(0)))
		Assert.True(Form._P_Desliga_0.Checked And Form._Pisca_1.Checked And Form._D_Liga_1.Checked And Form._EDesliga_1.Checked)
	End Sub

	<Fact> Public Sub Escreve80CaracteresWritesBothLinesWhileTheDisplayIsOff()
		' The display is switched off, all 80 characters are written while nothing shows, and then
		' it is switched on. Each line then shows 20 of the written characters.
		Dim Lines As String() = Press(Form._Command13_2)
		Assert.Equal(3, Lines.Length)
		Assert.StartsWith("C_DISPLAY(0) ", Lines(0))
		Assert.Equal("DISP(0, 0, ""0123456789:;<=>?@ABCDEFGHIJKLMNOPQRSTUVWXYZ[]^_%abcdefghijklmnopqrstuvwxyz{|}~$#"") " & Shows("", "") & " cursor=1,1", Lines(1))
		Assert.Equal("C_DISPLAY(1) " & Shows("0123456789:;<=>?@ABC", "XYZ[]^_%abcdefghijkl") & " cursor=1,1 c_display=1", Lines(2))
		' Chosen off, the display is still switched on, and the Display group shows it.
		Form._D_Desliga_1.Checked = True
		Assert.Equal("C_DISPLAY(1)", Press(Form._Command13_2).Last().Split(" "c)(0))
		Assert.True(Form._D_Liga_1.Checked)
	End Sub

	<Fact> Public Sub CaracterEspecialStoresTwoPatternsAndShowsThem()
		Dim Lines As String() = Press(Form._Command14_2)
		Assert.Equal(5, Lines.Length)
		Assert.EndsWith(" special 1 = 0 0 0 31 31 0 0 0", Lines(0))
		Assert.EndsWith(" special 2 = 0 0 31 0 0 31 0 0", Lines(1))
		Assert.StartsWith("CLD() ", Lines(2))
		Assert.Equal("DISP_CHAR(0, 0, 2) 1:""\1\2" & Space(18) & """ 2:""" & Space(20) & """ cursor=1,3", Lines(4))
	End Sub

	<Fact> Public Sub LimpaLinhaClearsItsLine()
		Press(Form._Command13_2)
		Assert.Equal({"LIMPA_LINHA(1) " & Shows("", "XYZ[]^_%abcdefghijkl") & " cursor=1,1"}, Press(Form.Command17))
		Assert.Equal({"LIMPA_LINHA(2) " & Shows("", "") & " cursor=1,1"}, Press(Form.Command18))
	End Sub

	<Fact> Public Sub BackSpaceErasesTheLastCharacter()
		' Two "A"s leave the cursor at 1,3; BACK_SPACE removes the second and returns the cursor
		' to 1,2.
		Press(Form.EscreveUm)
		Press(Form.EscreveUm)
		Assert.Equal({"BACK_SPACE() " & Shows("A", "") & " cursor=1,2"}, Press(Form.BackSpace))
	End Sub

	<Fact> Public Sub EscreveUmCaracterWritesA()
		Assert.Equal({"DISP_CHAR(0, 0, 65) " & Shows("A", "") & " cursor=1,2"}, Press(Form.EscreveUm))
	End Sub

	<Fact> Public Sub EcoLocalSwitchesTheEchoModes()
		AssertChoice(Form.EcoNormal, "ECO_NORMAL(1)", "eco_normal=1")
		AssertChoice(Form.EcoSenha, "ECO_SENHA(1)", "eco_senha=1")
		' Choosing off sends two lines and clears both echo modes, although only one was on.
		Dim Lines As String() = Sent(Sub() Form._EDesliga_1.Checked = True)
		Assert.Equal(2, Lines.Length)
		Assert.StartsWith("ECO_NORMAL(0) ", Lines(0))
		Assert.EndsWith(" eco_normal=0", Lines(0))
		Assert.StartsWith("ECO_SENHA(0) ", Lines(1))
		Assert.EndsWith(" eco_senha=0", Lines(1))
	End Sub

	<Fact> Public Sub CursorPiscaSwitchesBlinking()
		' The cursor starts out blinking, as the reset test shows, so the static choice must come
		' first for both assignments to change something.
		AssertChoice(Form._NaoPisca_1, "CURSOR_ESTATICO()", "piscante=0")
		AssertChoice(Form._Pisca_1, "CURSOR_PISCANTE()", "piscante=1")
	End Sub

	<Fact> Public Sub CursorLigaSwitchesTheCursor()
		AssertChoice(Form._Desliga_0, "C_CURSOR(0)", "c_cursor=0")
		AssertChoice(Form._Liga_0, "C_CURSOR(1)", "c_cursor=1")
	End Sub

	<Fact> Public Sub CursorIncrementaSetsTheDirection()
		AssertChoice(Form._Decrementa_2, "DECREMENTA_CURSOR()", "incrementa_cursor=0")
		AssertChoice(Form._Incrementa_2, "INCREMENTA_CURSOR()", "incrementa_cursor=1")
	End Sub

	<Fact> Public Sub DisplayLigaSwitchesTheDisplay()
		AssertChoice(Form._D_Desliga_1, "C_DISPLAY(0)", "c_display=0")
		AssertChoice(Form._D_Liga_1, "C_DISPLAY(1)", "c_display=1")
	End Sub

	<Fact> Public Sub MensagemSetsTheDirection()
		' M_Decrementa is the start value, so Incrementa is chosen first.
		AssertChoice(Form.M_Incrementa, "INCREMENTA_MENSAGEM()", "incrementa_mensagem=1")
		AssertChoice(Form.M_Decrementa, "DECREMENTA_MENSAGEM()", "incrementa_mensagem=0")
	End Sub

	<Fact> Public Sub PinLcmbChaveOperadorAndVarreduraSwitchTheirModes()
		AssertChoice(Form._P_Liga_0, "TEC_EXTERNO(1)", "tec_externo=1")
		AssertChoice(Form._P_Desliga_0, "TEC_EXTERNO(0)", "tec_externo=0")
		AssertChoice(Form._L_Desliga_2, "LCMB(0)", "lcmb=0")
		AssertChoice(Form._L_Liga_2, "LCMB(1)", "lcmb=1")
		AssertChoice(Form._E_Liga_3, "CHAVE_OPERADOR(1)", "chave_operador=1")
		AssertChoice(Form._E_Desliga_3, "CHAVE_OPERADOR(0)", "chave_operador=0")
		AssertChoice(Form._V_Desliga_4, "VARREDURA(0)", "varredura=0")
		AssertChoice(Form._V_Liga_4, "VARREDURA(1)", "varredura=1")
	End Sub
End Class

''' <summary>The program started as its own process, as the README's start command starts it.</summary>
Public Class ProgramTests
	<Fact> Public Sub SairEndsTheProgram()
		' The built program runs under mono from the test output directory. MONO_IOMAP=all lets
		' Mono resolve file paths whatever their case.
		Dim Start As New ProcessStartInfo("mono", "DemoDLL.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
		Start.EnvironmentVariables("MONO_IOMAP") = "all"
		' A separate temp log keeps the child process's terminal output out of any test's file.
		Start.EnvironmentVariables("FTLIB_LOG") = Path.GetTempFileName()
		Using Program As Process = Process.Start(Start)
			Try
				' With no window manager the window is the form's client area, where Sair lies at
				' 384, 480 with a size of 73 x 33.
				Dim Click As Process = Process.Start("xdotool", "search --sync --name ^DemoVB$ sleep 1 mousemove --window %1 420 496 click 1")
				' WaitForExit returns False on timeout, which fails the test instead of hanging
				' it.
				Assert.True(Click.WaitForExit(60000))
				Assert.True(Program.WaitForExit(30000))
			Finally
				' Kill stops a program that outlived a failed test; the log is deleted either way.
				If Not Program.HasExited Then Program.Kill()
				File.Delete(Start.EnvironmentVariables("FTLIB_LOG"))
			End Try
		End Using
	End Sub
End Class

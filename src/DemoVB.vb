' A Windows Forms test panel where each button or option button sends one FTLIB command, or a
' short fixed sequence of them. Option button handlers act only when their control becomes
' checked, so within each on/off group only the newly selected choice sends its command and the
' one being cleared stays silent. Command12 reinitialises through FTLIB.Inicializa and then checks
' a default choice in each group, while Command13 and Command14 chain several calls whose order
' decides what ends up on screen. Option Strict Off is needed because every CheckedChanged handler
' reads Checked late-bound from eventSender, which is typed as Object.
Option Strict Off
Option Explicit On


Friend Class DemoVB
	Inherits System.Windows.Forms.Form
	Private Sub BackSpace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackSpace.Click
		Call FTLIB.BACK_SPACE()
	End Sub
	
	Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
		' Eight rows, indexes 0 to 7; the array is filled once per glyph and then handed to FTLIB
		' starting at its first element.
		Dim LineImage(7) As Integer
		
		' comando para criar caracter especial a bordo
		LineImage(0) = 0 'BINARY 000000000
		LineImage(1) = 0 'BINARY 000000000
		LineImage(2) = 0 'BINARY 000000000
		LineImage(3) = 31 'BINARY 000011111
		LineImage(4) = 31 'BINARY 000011111
		LineImage(5) = 0 'BINARY 000000000
		LineImage(6) = 0 'BINARY 000000000
		LineImage(7) = 0 'BINARY 000000000
		
		' Registers the first pattern under code 1; the same code is later given to DISP_CHAR to
		' draw it.
		Call FTLIB.SETA_CARACTER_ESPECIAL(1, LineImage(0))
		
		' Every one of the eight rows is rewritten before the second registration, so no row of
		' the first pattern carries into the one stored under code 2.
		LineImage(0) = 0 'BINARY 000000000
		LineImage(1) = 0 'BINARY 000000000
		LineImage(2) = 31 'BINARY 000011111
		LineImage(3) = 0 'BINARY 000000000
		LineImage(4) = 0 'BINARY 000000000
		LineImage(5) = 31 'BINARY 000011111
		LineImage(6) = 0 'BINARY 000000000
		LineImage(7) = 0 'BINARY 000000000
		
		Call FTLIB.SETA_CARACTER_ESPECIAL(2, LineImage(0))
		
		' Clears the display before both glyphs are drawn; both DISP_CHAR calls pass 0, 0 as their
		' first two arguments and differ only in the code, 1 then 2, matching the codes registered
		' above.
		Call FTLIB.CLD()
		Call FTLIB.DISP_CHAR(0, 0, 1)
		Call FTLIB.DISP_CHAR(0, 0, 2)
	End Sub
	
	''' <summary>
	''' End stops the whole application at once, without the form's closing events or Dispose
	''' running.
	''' </summary>
	Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
		End
	End Sub
	
	Private Sub Command17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command17.Click
		Call FTLIB.LIMPA_LINHA(1)
	End Sub
	
	Private Sub Command18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command18.Click
		Call FTLIB.LIMPA_LINHA(2)
	End Sub
	
	Private Sub EcoNormal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EcoNormal.CheckedChanged
		' The handler runs both for the button being checked and for the one being cleared; the
		' test on Checked keeps the cleared one from sending anything.
		If eventSender.Checked Then
			Call FTLIB.ECO_NORMAL(1)
		End If
	End Sub
	
	Private Sub EcoSenha_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EcoSenha.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.ECO_SENHA(1)
		End If
	End Sub
	
	''' <summary>
	''' The off choice of the echo group sends 0 to both echo commands, since EcoNormal and EcoSenha
	''' each switch on only their own mode with 1.
	''' </summary>
	Private Sub EDesliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EDesliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.ECO_NORMAL(0)
			Call FTLIB.ECO_SENHA(0)
		End If
	End Sub
	
	''' <summary>
	''' Convert.ToByte on a Char gives its code point, so "A"c yields 65; any character above 255
	''' throws OverflowException instead of being truncated.
	''' </summary>
	Function AscB(ByVal value As Char) As Byte
		'*********************************************'
		' returns the numeric value of a character    '
		' supplied in a form the unicode text         '
		'*********************************************'
		Return Convert.ToByte(value)
	End Function
	
	Private Sub EscreveUm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EscreveUm.Click
        ' Sends code 65 through DISP_CHAR with the same 0, 0 arguments the custom-glyph demo uses.
        Call FTLIB.DISP_CHAR(0, 0, AscB("A"c))
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call FTLIB.CLD()
	End Sub
	
	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
        ' Command8 to Command11 cover the four combinations of 1 or 2 as the first GOTOLC argument
        ' with 1 or 20 as the second.
        Call FTLIB.GOTOLC(2, 1)
	End Sub
	
	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
        Call FTLIB.GOTOLC(2, 20)
	End Sub
	
	Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
		' Setting Checked on a button that is not yet checked raises CheckedChanged, which sends
		' that option's command again after Inicializa. Buttons already checked send nothing.
		Call FTLIB.Inicializa()
		' Each assignment raises its CheckedChanged handler before the next line runs, so the
		' repeated commands reach FTLIB in this order, from P_Desliga through EDesliga, skipping
		' any choice that was already checked.
		P_Desliga(0).Checked = True
		Pisca(1).Checked = True
		Liga(0).Checked = True
		Incrementa(2).Checked = True
		D_Liga(1).Checked = True
		M_Decrementa.Checked = True
		L_Liga(2).Checked = True
		V_Liga(4).Checked = True
		E_Desliga(3).Checked = True
		EDesliga(1).Checked = True
	End Sub
	
	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		' Writes the test string while the display is at state 0, the value D_Desliga also sends,
		' and switches it back only after DISP has finished.
		Call FTLIB.C_DISPLAY(0)
        Call FTLIB.DISP(0, 0, "0123456789:;<=>?@ABCDEFGHIJKLMNOPQRSTUVWXYZ[]^_%abcdefghijklmnopqrstuvwxyz{|}~$#")
		' The display ends up switched on, and the Display option group shows it.
		Call FTLIB.C_DISPLAY(1)
		' If D_Liga is already checked this raises no event; otherwise its handler sends
		' C_DISPLAY(1) a second time.
		D_Liga(1).Checked = True
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Call FTLIB.CURSOR_INICIO()
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		Call FTLIB.CURSOR_DIREITA()
	End Sub
	
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Call FTLIB.CURSOR_ESQUERDA()
	End Sub
	
	Private Sub Command5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command5.Click
		Call FTLIB.MENSAGEM_DIREITA()
	End Sub
	
	Private Sub Command6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command6.Click
		Call FTLIB.MENSAGEM_ESQUERDA()
	End Sub
	
	Private Sub Command7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command7.Click
		Call FTLIB.CLD()
		' The string has 20 characters, the same as the 20 passed as GOTOLC's second argument by
		' Command9 and Command11.
		Call FTLIB.DISP_CENTER(1, "ABCDEFGHIJKLMNOPQRST")
	End Sub
	
	Private Sub Command8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command8.Click
        Call FTLIB.GOTOLC(1, 1)
	End Sub
	
	Private Sub Command9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command9.Click
        Call FTLIB.GOTOLC(1, 20)
	End Sub
	
	''' <summary>
	''' Each Desliga/Liga pair below sends 0 from its Desliga handler and 1 from its Liga handler to
	''' one shared FTLIB command; the cursor direction, message direction and blink groups instead
	''' call two separate commands.
	''' </summary>
	Private Sub D_Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles D_Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.C_DISPLAY(0)
		End If
	End Sub
	
	Private Sub D_Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles D_Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.C_DISPLAY(1)
		End If
	End Sub
	
	''' <summary>
	''' DECREMENTA_CURSOR and INCREMENTA_CURSOR take no argument, so the direction is chosen by
	''' which command is called rather than by a 0 or 1.
	''' </summary>
	Private Sub Decrementa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Decrementa.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.DECREMENTA_CURSOR()
		End If
	End Sub
	
	Private Sub Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.C_CURSOR(0)
		End If
	End Sub
	
	Private Sub E_Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.CHAVE_OPERADOR(0)
		End If
	End Sub
	
	Private Sub E_Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles E_Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.CHAVE_OPERADOR(1)
		End If
	End Sub
	
	Private Sub Incrementa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Incrementa.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.INCREMENTA_CURSOR()
		End If
	End Sub
	
	Private Sub L_Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L_Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.LCMB(0)
		End If
	End Sub
	
	Private Sub L_Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles L_Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.LCMB(1)
		End If
	End Sub
	
	Private Sub Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.C_CURSOR(1)
		End If
	End Sub
	
	''' <summary>
	''' Command12 checks this choice as the default, so after a reset DECREMENTA_MENSAGEM is sent
	''' only if M_Decrementa was not already selected.
	''' </summary>
	Private Sub M_Decrementa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Decrementa.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.DECREMENTA_MENSAGEM()
		End If
	End Sub
	
	Private Sub M_Incrementa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles M_Incrementa.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.INCREMENTA_MENSAGEM()
		End If
	End Sub
	
	Private Sub NaoPisca_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaoPisca.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.CURSOR_ESTATICO()
		End If
	End Sub
	
	Private Sub P_Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles P_Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.TEC_EXTERNO(0)
		End If
	End Sub
	
	Private Sub P_Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles P_Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.TEC_EXTERNO(1)
		End If
	End Sub
	
	''' <summary>
	''' Command12 checks Pisca as the default, so a reset sends CURSOR_PISCANTE only when the static
	''' choice had been selected before.
	''' </summary>
	Private Sub Pisca_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Pisca.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.CURSOR_PISCANTE()
		End If
	End Sub
	
	Private Sub V_Desliga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles V_Desliga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.VARREDURA(0)
		End If
	End Sub
	
	''' <summary>
	''' Command12 checks V_Liga as the default, so after a reset VARREDURA(1) is sent only if this
	''' choice was not already selected.
	''' </summary>
	Private Sub V_Liga_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles V_Liga.CheckedChanged
		If eventSender.Checked Then
			Call FTLIB.VARREDURA(1)
		End If
	End Sub
End Class

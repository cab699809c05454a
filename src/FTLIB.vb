''' <summary>
''' Exposes entry points of the native FTLIB.dll to managed code through Declare statements. The
''' module holds no state or logic of its own, so every call goes straight to the library.
''' </summary>
Module FTLIB

  Declare Function CLD Lib "FTLIB.dll" () As Integer

  ''' <summary>
  ''' A Declare without a charset modifier marshals the String as ANSI, so characters outside the
  ''' system code page are replaced before reaching the library.
  ''' </summary>
  Declare Function DISP Lib "FTLIB.dll" (ByVal Linha As Integer, ByVal Coluna As Integer, ByVal mstr As String) As Integer

  ''' <summary>
  ''' Declared as a Sub, so any value the export may return is discarded.
  ''' </summary>
  Declare Sub CURSOR_ESTATICO Lib "FTLIB.dll" ()

  ''' <summary>
  ''' The Alias makes the managed name Inicializa call the library export named RESET.
  ''' </summary>
  Declare Function Inicializa Lib "FTLIB.dll" Alias "RESET" () As Integer

  Declare Function GOTOLC Lib "FTLIB.dll" (ByVal Linha As Integer, ByVal Coluna As Integer) As Integer

  Declare Function INCREMENTA_CURSOR Lib "FTLIB.dll" () As Integer

  Declare Function DECREMENTA_CURSOR Lib "FTLIB.dll" () As Integer

  Declare Function INCREMENTA_MENSAGEM Lib "FTLIB.dll" () As Integer

  Declare Function DECREMENTA_MENSAGEM Lib "FTLIB.dll" () As Integer

  Declare Function CURSOR_PISCANTE Lib "FTLIB.dll" () As Integer

  Declare Function CURSOR_DIREITA Lib "FTLIB.dll" () As Integer

  Declare Function CURSOR_ESQUERDA Lib "FTLIB.dll" () As Integer

  Declare Function MENSAGEM_DIREITA Lib "FTLIB.dll" () As Integer

  Declare Function MENSAGEM_ESQUERDA Lib "FTLIB.dll" () As Integer

  Declare Function CURSOR_INICIO Lib "FTLIB.dll" () As Integer

  Declare Function CLR_LINE Lib "FTLIB.dll" (ByVal Linha As Integer) As Integer

  Declare Function DISP_CENTER Lib "FTLIB.dll" (ByVal Linha As Integer, ByVal mstr As String) As Integer

  Declare Function TEC_EXTERNO Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  Declare Function LCMB Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  Declare Function C_DISPLAY Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  Declare Function C_CURSOR Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  Declare Function VARREDURA Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  ''' <summary>
  ''' The character is passed as a single Byte rather than a String, so no charset conversion
  ''' applies.
  ''' </summary>
  Declare Function DISP_CHAR Lib "FTLIB.dll" (ByVal Linha As Integer, ByVal Coluna As Integer, ByVal cChar_Renamed As Byte) As Integer

  ''' <summary>
  ''' Pt8 is ByRef, so the library receives a pointer to the caller's Integer, and anything it
  ''' writes there is visible after the call.
  ''' </summary>
  Declare Function SETA_CARACTER_ESPECIAL Lib "FTLIB.dll" (ByVal Caracter As Integer, ByRef Pt8 As Integer) As Integer

  Declare Function CHAVE_OPERADOR Lib "FTLIB.dll" (ByVal HD As Integer) As Integer

  Declare Function LIMPA_LINHA Lib "FTLIB.dll" (ByVal Nlinha As Integer) As Integer

  ''' <summary>
  ''' OnOff is a plain Integer, not Boolean, so the caller must pass the numeric value the library
  ''' expects.
  ''' </summary>
  Declare Function ECO_NORMAL Lib "FTLIB.dll" (ByVal OnOff As Integer) As Integer

  Declare Function ECO_SENHA Lib "FTLIB.dll" (ByVal OnOff As Integer) As Integer

  Declare Function BACK_SPACE Lib "FTLIB.dll" () As Integer

End Module

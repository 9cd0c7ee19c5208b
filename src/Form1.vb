Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Friend Class Form1
	Inherits System.Windows.Forms.Form
	'Declara as funcoes utilizadas para comunicacao com o adaptador de porta serial CA100

       Private Declare Function StartCom Lib "ca100.dll" () As Integer 'Conecta com a porta seria
       Private Declare Function EndCom Lib "ca100.dll" () As Integer   'Desconecta com a porta serial
       Private Declare Function CommError Lib "ca100.dll" () As Byte    'Retorna o erro na comunicacao (Numero da Porta Incorreta, Falha da Linha,...)
       Private Declare Function Suspende Lib "ca100.dll" () As Integer 'Suspende a rotina de Timer da comunicacao
       Private Declare Function Ativa Lib "ca100.dll" () As Integer    'Ativa a rotina de Timer
       Private Declare Function SendToTerm Lib "ca100.dll" (ByVal p1 As Short, <MarshalAs(UnmanagedType.LPStr)> ByRef p2 As String) As Integer 'Envia dados ao microterminal
       Private Declare Function ReadFromTerm Lib "ca100.dll" (ByVal p1 As Short, <MarshalAs(UnmanagedType.LPStr)> ByRef P2 As String) As Integer 'recebe os dados do microterm ierminal
       Private Declare Function NTerm Lib "ca100.dll" () As Integer
       Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
       Private NumTerm As Byte 'idica a quantidade de microterminais que a placa pode atender (até 32)
       ''' <summary>
       ''' One 250-character buffer is reused for every terminal. Its value is copied into
       ''' BufferDeRecepcao only when a read returns data, so a terminal that sends nothing keeps
       ''' its previous text.
       ''' </summary>
       Private StringRecebida As New VB6.FixedLengthString(250)
       ''' <summary>
       ''' Bound 32 gives slots 0 to 32. Terminals use 0 to NumTerm - 1.
       ''' </summary>
       Private BufferDeRecepcao(32) As String
       Private BufferDeTransmissao(32) As String
       ''' <summary>
       ''' Every library call overwrites this. It holds the received byte count only right after
       ''' ReadFromTerm.
       ''' </summary>
       Private Retorno As Integer 'confirma se recebeu dado do microterminal (Retorno>0 representa o número de bytes recebidos)
       Private TerminalMostrado As Byte

       Public Sub New()
           MyBase.New()
           If m_vb6FormDefInstance Is Nothing Then
               If m_InitializingDefInstance Then
                   m_vb6FormDefInstance = Me
               Else
                   Try
                       ' The first Form1 built as the program's startup type becomes the shared
                       ' default instance.
                       If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                           m_vb6FormDefInstance = Me
                       End If
                   Catch
                   End Try
               End If
           End If
           InitializeComponent()
       End Sub

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As Form1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        ' Buttons are 0-based and TerminalMostrado is 1-based. For example, button index 4 ("Term
        ' 5") sets TerminalMostrado to 5 and shows BufferDeRecepcao(4).
        TerminalMostrado = Index + 1
        TxtCartao.Text = BufferDeRecepcao(TerminalMostrado - 1)
        ' Str puts a leading space before positive numbers, so 5 gives "Nº 5".
        Frame2.Text = "Comunicação com Terminal Nº" & Str(TerminalMostrado)

    End Sub


    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Comando As Short
        Dim StringGenerica As String
        Dim ErroStr As Object

        'Conecta com a porta de comunicacao e inicia
        Retorno = StartCom()
        If Retorno <> 0 Then
            ' Only codes 2 and 5 get an explanation line. Any other code shows just the number,
            ' for example "Erro 7 na abertura...".
            ErroStr = "Erro" & Str(Retorno) & " na abertura da porta de comunicação!"
            If Retorno = 2 Then
                StringGenerica = StringGenerica + vbCrLf + "Porta não encontrada"
            ElseIf Retorno = 5 Then
                StringGenerica = StringGenerica + vbCrLf + "Porta Ocupada. Verifique se outra aplicação não está utilizando a porta."
            End If
            MsgBox(ErroStr & StringGenerica, MsgBoxStyle.SystemModal + MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Exemplo VB")
            ' End stops the process, so the form never loads with the port closed.
            Me.Close()
            End
        End If

        'Monta as opções de comunicação com os diversos microterminais
        TerminalMostrado = 1
        NumTerm = NTerm()

        ' Buttons from NumTerm upward keep the Visible = False set in the designer.
        For Comando = 0 To NumTerm - 1
            Me.Command1(Comando).Visible = True
        Next
    End Sub


    Public Function ValidaCartao(ByRef Cartao As String) As String

        'Substitua est¡ funcao pro cádigo de sua prefer¼ncia.

        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************

        'Faz um eco da string digitada e recebida
        ValidaCartao = TxtMensagem.Text

        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************
        '*******************************************************************************

    End Function

    Public Sub MostraCartao(ByRef terminal As Byte)
        ' The caller passes a 0-based index, so it is compared to the 1-based TerminalMostrado
        ' plus one.
        If TerminalMostrado = terminal + 1 Then TxtCartao.Text = BufferDeRecepcao(terminal)
    End Sub

    Public Sub TrataErroCom(ByRef erro As Byte)
        'Este registro conta o numero de vezes que alguma coisa entra errada na comunicacao serial
        'Isto nao impede falha na gravacao do configurador, apenas conta
        lblErros.Text = Str(Val(lblErros.Text) + 1)

        ' Turning the timer off and back on restarts its 200 ms interval. The next poll then
        ' comes a full interval after the port is reopened.
        Timer1.Enabled = False

        'libera e reativa a porta, pois o erro pode ter ocorrido
        'por causa de uma desconexao acidental ou algum outro motivo
        ' ----------------------------------------------------
        Retorno = EndCom()
        Retorno = StartCom()
        ' ----------------------------------------------------

        Timer1.Enabled = True
    End Sub
    Private Sub Form1_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        'Desconecta com a porta serial
        Retorno = EndCom()
    End Sub
	Private Sub Label6_Click()
	

	End Sub
	Sub Sai_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sai.Popup
		Call Sai_Click(eventSender, eventArgs)
	End Sub
	Sub Sai_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Sai.Click
        ' Close raises Closed, which calls EndCom, before End terminates the process.
        Me.Close()
        End
    End Sub


       Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
           Dim Erro As Byte
           Dim terminal As Short
           'Leitura dos microterminais
           For terminal = 0 To NumTerm - 1
               'realiza a leitura dos microterminais
               Me.Retorno = ReadFromTerm(terminal, StringRecebida.Value)
               ' A terminal gets a reply only in the tick in which it sent data.
               If Me.Retorno > 0 Then 'Recebeu leitura de dado
                   BufferDeRecepcao(terminal) = StringRecebida.Value
                   MostraCartao(terminal) 'ira apresentar na tela o que foi enviado pelo terminal
                   ' The return value of ValidaCartao is what the terminal receives. Right now
                   ' every terminal gets the current TxtMensagem text, whatever it sent.
                   BufferDeTransmissao(terminal) = ValidaCartao(StringRecebida.Value) 'sua funcao é verificar o que foi enviado e retornar o que será transmitido para o terminal referenciado
                   Retorno = SendToTerm(terminal, BufferDeTransmissao(terminal))
               End If
           Next 'Proximo numero de terminal

           'Le os erros na comunicação serial
           Erro = CommError()
           ' Errors are read once per tick, after all terminals have been polled.
           If Erro <> 0 Then 'ocorreu alguerro na comunicação
               TrataErroCom(Erro)
           End If
       End Sub
       Private Sub TxtCartao_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtCartao.KeyPress

           ' The test is always true, so every typed character is discarded and the received text
           ' cannot be edited from the keyboard.
           Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
           KeyAscii = 0
           If KeyAscii = 0 Then
               eventArgs.Handled = True
           End If

       End Sub
   End Class

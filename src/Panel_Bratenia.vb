' Declares the state of a Windows Forms panel window: fields for command lists, modem and
' serial-port status, log paths and counters, a pair of rule arrays, a UDP receiver with its own
' thread, a TCP listener with a server thread and an accepted client, and the controls the window
' shows. Received network data travels as infoudp objects through the private Datos event. Every
' field starts at its language default (False, zero or Nothing), so lists, arrays, sockets,
' threads and the stopwatch must be created before use.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing until a List is created with New; calling Add or reading Count before that throws
    ''' NullReferenceException.
    ''' </summary>
    Private ListaComandos As List(Of String)
    ''' <summary>
    ''' A Short tops out at 32767; with Visual Basic's default overflow checking, incrementing past
    ''' that throws OverflowException instead of wrapping.
    ''' </summary>
    Private ErrorCount As Short
    Private ClosingForm As Boolean
    Private GrabandoPerfil As Boolean
    ''' <summary>
    ''' Friend, so code elsewhere in the same assembly can read and set these flags directly; each
    ''' starts False.
    ''' </summary>
    Friend RespuestaOK As Boolean
    Friend Button99 As Boolean
    Friend ApagandoEquipo As Boolean
    Friend LastEntAPrg As String
    Friend LastEntBPrg As String

    Private TabParent As Control
    Private LogPath As String
    Private ErrorLogPath As String
    Private LogSmsPath As String
    ''' <summary>
    ''' Unsigned, so the value cannot go below zero; subtracting 1 from 0 raises OverflowException
    ''' under default checking.
    ''' </summary>
    Private UserErrorCount As UInteger
    Private Numeral As UInteger

    ''' <summary>
    ''' Both names share one String declaration, and each starts as Nothing.
    ''' </summary>
    Private NumeralRecibidoStr As String, UltimoIDRecibido As String

    Private EnterCount As Integer
    Private KeepAliveCount As Integer

    Private CurrentCOM As String
    Private ComOpen As Boolean
    Private LoadingProfile As Boolean
    Private DeviceBuffer As String
    Private LastMillis As Long
    Private VectorPos As Integer
    Private VectorSeleccionado As UInteger
    Private CargandoFormulario As Boolean

    ''' <summary>
    ''' Stays Nothing until a Stopwatch is created, for example with Stopwatch.StartNew; reading
    ''' Elapsed before then throws.
    ''' </summary>
    Private TiempoUDP As System.Diagnostics.Stopwatch


    '=== inicio variables del combinador de reglas =======
    Private ArrayNombresReglas() As String
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until one is assigned or ReDim sizes it;
    ''' indexing it first throws NullReferenceException.
    ''' </summary>
    Private ArrayNumeroReglas() As String
    ''' <summary>
    ''' Starts at 0, the first index of a zero-based Visual Basic array.
    ''' </summary>
    Private PunteroRegla As Integer

    '=== fin combinador de reglas ========================

    'variables para el envio del inicio de modo programacion, fin de programacion y los ack 
    Private OkRecibido As Boolean
    Private ComandoSmsActual As String
    Private GetOut As Boolean
    Private ReadyToGetOut As Boolean

    Private SendingSMS As Boolean
    Private ReadyToSendSMS As Boolean
    Private NextLineIsSMS As Boolean
    Private MensajesRecibidos As List(Of String)
    ''' <summary>
    ''' UShort keeps the count between 0 and 65535.
    ''' </summary>
    Private MensajesLeidos As UShort
    Private ModemAlive As Boolean
    Private ErrorReceived As Boolean
    Private CpinStatus As String
    Private CfunStatus As String
    Private CsqLevel As String
    Private CregStatus As String
    Private SmsTimeCount As UInteger
    Private Proveedor As String
    Private ModeloModem As String
    Private Firmware As String
    Private IPR As String
    Private LastValidCom As String
    Private ModemInicializado As Boolean
    Private ModemStep As UInteger
    Private TimeOut As UInteger
    Private LineasProcesadas As String


    Private RxBuffer As String
    ''' <summary>
    ''' The four lists start as Nothing, and each needs its own New before items can be added.
    ''' </summary>
    Private APNs As List(Of String)
    Private Usuarios As List(Of String)
    Private Password As List(Of String)
    Private Companias As List(Of String)

    'variables UDP
    Private StopListen As Boolean
    Private UdpListening As Boolean
    Private TCPListening As Boolean

    Private receivingUdpClient As UdpClient
    ''' <summary>
    ''' Public, so any code holding the form can read or replace the endpoint.
    ''' </summary>
    Public RemoteIpEndPoint As IPEndPoint
    Private ThreadReceive As System.Threading.Thread
    Private bytCommand() As Byte

    ''' <summary>
    ''' Private event typed by DatosEventHandler, so each raise hands over one infoudp; RaiseEvent
    ''' with no attached handler does nothing.
    ''' </summary>
    Private Event Datos As DatosEventHandler
    Public iudp As infoudp
    Private Event Errores As ErroresEventHandler
    Private Event Ver As VerEventHandler
    ''' <summary>
    ''' These delegate types fix the signatures of the three events declared above them.
    ''' </summary>
    Public Delegate Sub DatosEventHandler(ByVal Datos As infoudp)
    Public Delegate Sub ErroresEventHandler(ByVal Mensaje As String)
    Public Delegate Sub VerEventHandler(ByVal Texto As String)
    'Lleva a Mensajeria, en el hilo del formulario, lo que recibio un hilo de escucha.
    Public Delegate Sub ActualizaDatosUDP()

    'Datos de un mensaje recibido por UDP o TCP y de quien lo envio.
    Public Class infoudp
        Public Datos As String
        ''' <summary>
        ''' The IPEndPoint holds the sender's address and port.
        ''' </summary>
        Public Remoto As IPEndPoint
        ''' <summary>
        ''' False by default, so an instance whose flag is never set reads as not TCP.
        ''' </summary>
        Public PorTcp As Boolean
    End Class

    'variables para TCP
    Private TcpOpen As Boolean
    ''' <summary>
    ''' A TcpListener accepts connections only after Start is called; until assigned, the field is
    ''' Nothing.
    ''' </summary>
    Private Server As TcpListener
    Private ServerThread As System.Threading.Thread
    'Conexion del equipo aceptada por Server.
    Private TcpCliente As TcpClient
    ''' <summary>
    ''' Friend string, readable and writable from anywhere in the assembly.
    ''' </summary>
    Friend AckString As String
    Private CmdTxBuffer As String

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses; assigning a new
    ''' control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents Enable220VReportVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents OnlyMasterBypassVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnableBtnAwayVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents Leer015Btn As System.Windows.Forms.Button
    Friend WithEvents EnableBtnStayVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnableBtnFireVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnableBtnMedicVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnablePanicAlarmVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents EnableBtnPanicoVerChk As System.Windows.Forms.CheckBox
    Friend WithEvents ZoneTypesTabPrg As System.Windows.Forms.TabPage
    Friend WithEvents DeselZoneTypeBtnPrg As System.Windows.Forms.Button
    Friend WithEvents SendZoneTypesBtnPrg As System.Windows.Forms.Button
    Friend WithEvents EvtEntGpbPrg As System.Windows.Forms.GroupBox
    Friend WithEvents SendEvtEntBtnPrg As System.Windows.Forms.Button
    Friend WithEvents EntXEvtNumTxtPrg As System.Windows.Forms.TextBox
    Friend WithEvents EntXEnableChkPrg As System.Windows.Forms.CheckBox
    Friend WithEvents Ent2PrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents Ent1PrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents EvtEntGpbVer As System.Windows.Forms.GroupBox
    Friend WithEvents SendEvtEntBtnVer As System.Windows.Forms.Button
    Friend WithEvents Ent1XEvtNumTxtVer As System.Windows.Forms.TextBox
    Friend WithEvents Ent1XEnableChkVer As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents PolPosEntXPrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents PolNegEntXPrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents PolPosEnt1XVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents PolNegEnt1XVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents PolPosEnt2XVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents PolNegEnt2XVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents Ent2XEvtNumTxtVer As System.Windows.Forms.TextBox
    Friend WithEvents Ent2XEnableChkVer As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TcpRadioBtn As System.Windows.Forms.RadioButton
    Friend WithEvents StartTcpBtn As System.Windows.Forms.Button
    Friend WithEvents PanicModePrgGpb As System.Windows.Forms.GroupBox
    Friend WithEvents PanicoSonPrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents PanicoSilPrgRb As System.Windows.Forms.RadioButton
    Friend WithEvents SendPanicModeBtn As System.Windows.Forms.Button
    Friend WithEvents PanicModeVerGpb As System.Windows.Forms.GroupBox
    Friend WithEvents PanicoSonVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents PanicoSilVerRb As System.Windows.Forms.RadioButton
    Friend WithEvents LeerPanicModeBtn As System.Windows.Forms.Button
    ''' <summary>
    ''' Like every control field here, this is Nothing until a control instance is assigned to it.
    ''' </summary>
    Friend WithEvents LedComPB As System.Windows.Forms.PictureBox

End Class

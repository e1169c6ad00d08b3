Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Lo que comparten las pruebas: el formulario tal como lo crea el programa y la forma de manejarlo.
Module Formulario

    Friend ReadOnly Property Ajustes As Panel_Bratenia.My.MySettings
        Get
            Return Panel_Bratenia.My.MySettings.Default
        End Get
    End Property

    'La instancia por defecto de Panel_Bratenia, la que el programa hace formulario principal y a la
    'que llaman ControlRegla y ControlSms; mostrarla corre Panel_Bratenia_Load.
    Function Abrir() As Panel_Bratenia.Panel_Bratenia
        Dim Formulario As Panel_Bratenia.Panel_Bratenia = Panel_Bratenia.My.MyProject.Forms.Panel_Bratenia
        Formulario.Show()
        Application.DoEvents()
        Return Formulario
    End Function

    'Atiende los eventos del formulario hasta que se cumple Condicion o pasan 5 segundos.
    Function Esperar(Condicion As Func(Of Boolean)) As Boolean
        Dim Limite As Date = Now.AddSeconds(5)
        Do Until Condicion() OrElse Now > Limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return Condicion()
    End Function

    'Llama un miembro privado del programa.
    Function Privado(Objeto As Object, Nombre As String, ParamArray Argumentos() As Object) As Object
        Return Objeto.GetType.GetMethod(Nombre, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Objeto, Argumentos)
    End Function

    Sub PonerCampo(Objeto As Object, Nombre As String, Valor As Object)
        Objeto.GetType.GetField(Nombre, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(Objeto, Valor)
    End Sub

    'Lleva a la vista las pestañas que contienen el control, como haria el usuario, y lo pulsa.
    Sub Pulsar(Boton As Button)
        Dim Padre As Control = Boton.Parent
        Do Until Padre Is Nothing
            If TypeOf Padre Is TabPage Then CType(Padre.Parent, TabControl).SelectedTab = CType(Padre, TabPage)
            Padre = Padre.Parent
        Loop
        Application.DoEvents()
        Boton.PerformClick()
        Application.DoEvents()
    End Sub

    'Corre Accion y devuelve el texto de cada ventana modal que abra (mensajes incluidos); cada una
    'pasa por Atender, si se da, y se cierra.
    Function Modales(Accion As Action, Optional Atender As Action(Of Form) = Nothing) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Reloj As New Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   For Each Ventana As Form In Application.OpenForms.Cast(Of Form).Where(Function(v) v.Modal).ToList
                                       Dim Campo As FieldInfo = Ventana.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       Textos.Add(If(Campo Is Nothing, Ventana.Text, CStr(Campo.GetValue(Ventana))))
                                       If Atender IsNot Nothing Then Atender(Ventana)
                                       Ventana.Close()
                                   Next
                               End Sub
        Reloj.Start()
        Accion()
        Reloj.Stop()
        Return Textos
    End Function

    Function PuertoLibre() As Integer
        Dim Escucha As New TcpListener(IPAddress.Loopback, 0)
        Escucha.Start()
        Dim Puerto As Integer = CType(Escucha.LocalEndpoint, IPEndPoint).Port
        Escucha.Stop()
        Return Puerto
    End Function

End Module

'Cada prueba abre su formulario y lo cierra al terminar.
Public MustInherit Class PruebaDeFormulario
    Implements IDisposable

    Protected ReadOnly Form As Panel_Bratenia.Panel_Bratenia

    Protected Sub New()
        Ajustes.PerfilUsuario = ""
        Ajustes.DeviceCOM = "COM15"
        Ajustes.SMSCOM = "COM13"
        Form = Abrir()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If Not Form.IsDisposed Then Form.Close()
    End Sub
End Class

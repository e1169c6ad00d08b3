Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM15")>  _
        Public Property DeviceCOM() As String
            Get
                Return CType(Me("DeviceCOM"),String)
            End Get
            Set
                Me("DeviceCOM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("COM13")>  _
        Public Property SMSCOM() As String
            Get
                Return CType(Me("SMSCOM"),String)
            End Get
            Set
                Me("SMSCOM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10.0.1.138")>  _
        Public Property UDP_IP() As String
            Get
                Return CType(Me("UDP_IP"),String)
            End Get
            Set
                Me("UDP_IP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8081")>  _
        Public Property UDP_Port() As UInteger
            Get
                Return CType(Me("UDP_Port"),UInteger)
            End Get
            Set
                Me("UDP_Port") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PlaySound() As Boolean
            Get
                Return CType(Me("PlaySound"),Boolean)
            End Get
            Set
                Me("PlaySound") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("03,04,05,06,07,09,10,13,14,15,17,20,21,24,25,28,36,37,38,40,41,45,47,48,49,50,53" & _ 
            ",54,55,56,57")>  _
        Public Property NumeroReglasDefault() As String
            Get
                Return CType(Me("NumeroReglasDefault"),String)
            End Get
            Set
                Me("NumeroReglasDefault") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Puertas Delanteras,Desenganche,Puertas traseras,Panico,Entrada Auxiliar,Panico SMS" & _ 
            ",Reporte periodico,Puertas en Memoria,Desenganche en Memoria,Puertas Traseras e" & _ 
            "n Memoria,Pedido Telefonico,Posicion en Contacto,Posicion sin Contacto,Encendido" & _ 
            " de Motor,Apagado de Motor,Inhibicion puertas Del,Pre Jamming,Jamming,Exceso de " & _ 
            "Velocidad,Bateria Conectada,Bateria Desconectada,Seguimiento,Jamming con corte,i" & _ 
            "Button con corte,iButton con buzzer,iButton insertado,Restauracion Puertas Del" & _ 
            "anteras,Restauracion Desenganche,Restauracion Puertas traseras,Restauracion Pani" & _ 
            "co,Restauracion Entrada Auxiliar")>  _
        Public Property NombreReglas() As String
            Get
                Return CType(Me("NombreReglas"),String)
            End Get
            Set
                Me("NombreReglas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PerfilUsuario() As String
            Get
                Return CType(Me("PerfilUsuario"),String)
            End Get
            Set
                Me("PerfilUsuario") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Panel_Bratenia.My.MySettings
            Get
                Return Global.Panel_Bratenia.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace

Namespace My

    Partial Friend NotInheritable Class MySettings

        'Mono solo escribe el valor de los ajustes asignados desde que se cargaron: los demas (los
        'que siguen con su valor por defecto, o todos tras el Reload que sigue a cada Save en
        'ConfiguracionPanel) quedan vacios en el archivo. Reasignarlos antes de guardar los conserva.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Ajuste As System.Configuration.SettingsProperty In Me.Properties
                Me(Ajuste.Name) = Me(Ajuste.Name)
            Next
        End Sub

    End Class

End Namespace

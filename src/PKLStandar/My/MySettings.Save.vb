Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes a user setting that still holds its default as an empty value, which then
        ''' reads back as empty text (an empty server, database or theme). Setting each user value
        ''' again before saving makes Mono write it as it is.
        ''' </summary>
        Public Overrides Sub Save()
            For Each Setting As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                If Setting.Property.Attributes(GetType(Global.System.Configuration.UserScopedSettingAttribute)) IsNot Nothing Then
                    Setting.PropertyValue = Setting.PropertyValue
                End If
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace

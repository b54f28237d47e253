Namespace My

    ' The user settings: BgColor is the panel colour, bound two-way to Panel1 and to the form.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Private Shared addedHandler As Boolean

        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                defaultInstance.Save()
            End If
        End Sub

        ''' <summary>
        ''' The first use hooks the save to My.Application's shutdown.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                    addedHandler = True
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("DimGray")> _
        Public Property BgColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("BgColor"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("BgColor") = value
                RaiseEvent BgColorChanged(Me, Global.System.EventArgs.Empty)
            End Set
        End Property

        ' Mono's data binding follows a source through its <name>Changed event, not PropertyChanged:
        ' without it the form's BackColor, bound to BgColor too, would not follow the panel's.
        Public Event BgColorChanged As Global.System.EventHandler

        ' Mono saves a setting still at its default as an empty value, which reads back as no colour:
        ' setting it first makes the save write "DimGray".
        Public Overrides Sub Save()
            Me("BgColor") = BgColor
            MyBase.Save()
        End Sub
    End Class
End Namespace

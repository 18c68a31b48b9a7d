Module Program
    ''' <summary>
    ''' The start: the settings from the program's config file, the defaults, the link, then the
    ''' monitor window.
    ''' </summary>
    Sub Main()
        Dim Settings = System.Configuration.ConfigurationManager.AppSettings
        If Settings("Language") <> "" Then Common.Language = [Enum].Parse(GetType(Common._Language), Settings("Language"))
        SetInitvalue()
        Try
            If Settings("UsbDevice") <> "" Then
                Common.USB_Com = True
                Common.OpenReport(Settings("UsbDevice"))
            Else
                Common.COM.PortName = Settings("Port")
                Common.COM.Open()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Application.Run(New Frm_Monitor())
    End Sub
End Module

Namespace My.Resources

    ''' <summary>
    ''' A strongly-typed resource class, for looking up the pictures in Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PC_House_Keeper.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Actions_trash_empty_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_trash_empty_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Actions_view_history_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Actions_view_history_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Alarm_Plus_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Alarm_Plus_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property App_Add_Remove_Programs_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("App_Add_Remove_Programs_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Apps_partitionmanager_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apps_partitionmanager_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Apps_preferences_web_browser_cookies_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Apps_preferences_web_browser_cookies_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Check() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Check"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Devices_audio_card_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Devices_audio_card_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EraserButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("EraserButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Hard_drive_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Hard_drive_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Home() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HomeButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HomeButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Internet_Explorer_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Internet_Explorer_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property McAfee_Scan_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("McAfee_Scan_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Misc_Explorer_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Misc_Explorer_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NetworkButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NetworkButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Network_Connections_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Network_Connections_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Network_Panel_Settings_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Network_Panel_Settings_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paint_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paint_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RegistryButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RegistryButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Start_Menu_Run_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Start_Menu_Run_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SystemButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SystemButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property System_Registry_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("System_Registry_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TempButton() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TempButton"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property User_Files_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("User_Files_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vista_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Vista_icon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Warning() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Warning"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property network_icon_small() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("network_icon_small"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property url_history_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("url_history_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

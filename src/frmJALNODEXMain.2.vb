' Sets up the main form at startup and shows the GEN2 link state. On Load the form keeps its
' title, chooses a graph refresh setting and runs the loader. The loader stops timers, reads the
' COM port into Comport, resets the indicators, locks controls unless DebugManualTemps is set,
' trims the menus, and starts the menu and graph timers. GEN2ConnectionStatus turns Comport and
' the GEN2connected and GEN2disconnecting flags into one of four looks for the status label.
Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    Private Sub JALNODEXMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Keeps the title as it was at load time in originalme_text.
        originalme_text = Me.Text

        GraphRefreshRate.SelectedIndex = 3  ' Set the graph refresh rate to be every 4 seconds

        JALNODEX_Main_Loader()

    End Sub

    Private Sub JALNODEX_Main_Loader()

        ' Stop all timers
        Timer1.Enabled = False
        ' Timers on the datalog and defrost forms are stopped too, so all three start from a
        ' stopped state.
        frmDatalog.DatalogTimer1.Enabled = False
        frmDefrostHistory.DefrostTimer1.Enabled = False

        ' GEN2ConnectionStatus reads this value later, and 0 there means no unit was detected.
        Comport = GetHeatPumpCom()  ' Check if a Heat Pump is connected

        ' Make sure tha PDA is OFF at startup
        PollingLed.Image = BlueOff16.Image

        ' Turn OFF the manual Override LED
        ManualOverrideButton.Checked = False
        ManualOverrideButton.Image = RedOff16.Image
        ' Puts back the system default colour as well as the off image.
        ManualOverrideButton.BackColor = System.Drawing.SystemColors.Control


        ' Make sure that the "Automatic" Buttons reflect the real state of the controls
        Disable_Auto_Buttons()

        ' ====================================================================================
        ' Calibration and Testing only Objects and GUI
        ' ====================================================================================

        GraphRefreshTimer.Enabled = True
        RefreshGraphs = True


        ' When DebugManualTemps is False these controls are locked; when it is True they keep
        ' their designer state.
        If (Gen2_Objects.DebugManualTemps = False) Then
            FileToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            ManualOverrideButton.Enabled = False
            UnitsButton.Enabled = False
            UpdateParametersButton.Enabled = False
            DatalogRate.Enabled = False
            PrintPreviewToolStripButton.Enabled = False
            PrintToolStripButton.Enabled = False
            OpenToolStripButton.Enabled = False
            SaveToolStripButton.Enabled = False
        End If


        ' initialize Objects count to nothing
        ObjectsRead.Text = ""
        NumberOfObjects.Text = ""

        ' These menu entries are hidden whatever the debug setting is, and only the Objects menu
        ' is forced to be visible.
        DXEEVGraphToolStripMenuItem.Visible = False
        NewToolStripMenuItem.Visible = False
        PrintPreviewToolStripMenuItem.Visible = False
        PrintSetupToolStripMenuItem.Visible = False
        PrintToolStripMenuItem.Visible = False
        PrintPreviewToolStripButton.Visible = False
        PrintToolStripButton.Visible = False
        EditToolStripMenuItem.Visible = False
        NewWindowToolStripMenuItem.Visible = False
        ArrangeIconsToolStripMenuItem.Visible = False
        ObjectsToolStripMenuItem.Visible = True

        DatalogRateInit = True

        MenusTimer.Enabled = True
        ' Both flags start False, so with a nonzero Comport the first status refresh shows
        ' "Detected".
        GEN2connected = False
        GEN2disconnecting = False

    End Sub

    Private Sub GEN2ConnectionStatus()

        ' A zero Comport takes priority over both flags and also clears them; otherwise
        ' GEN2connected is checked before GEN2disconnecting.
        If (Comport = 0) Then

            ConnectionStatus.Text = "    GEN2 NOT DETECTED    "
            ConnectionStatus.BackColor = Color.Red
            ConnectionStatus.ForeColor = Color.Yellow
            GEN2connected = False
            GEN2disconnecting = False

            ' Turn off the Online LED
            LedOnline.Image = RedOn16.Image
            OnLineLabel.Text = " OFFLINE"

        Else

            If (GEN2connected) Then
                LedOnline.Image = GrnOn16.Image
                OnLineLabel.Text = " ONLINE"

                ' Str adds a leading space, so port 3 at 9600 gives "   GEN2 Connected COM 3
                ' 9600 bps".
                If (Gen2_Objects.DebugManualTemps) Then
                    ConnectionStatus.Text = "   GEN2 Connected COM" + Str(Comport) + "  " + Str(SerialPort1.BaudRate) + " bps"
                Else
                    ConnectionStatus.Text = "   GEN2 Connected COM" + Str(Comport) + "  "
                End If

                ConnectionStatus.BackColor = Color.Green
                ConnectionStatus.ForeColor = Color.Yellow
                ' A live connection clears the disconnecting flag.
                GEN2disconnecting = False

            ElseIf (GEN2disconnecting) Then
                LedOnline.Image = RedOn16.Image
                OnLineLabel.Text = " OFFLINE"
                ConnectionStatus.Text = "   GEN2 Disconnected (COM" + Str(Comport) + " )  "
                ConnectionStatus.BackColor = Color.DarkRed
                ConnectionStatus.ForeColor = Color.Yellow

            Else

                ' Here the unit is detected but not connected, and the LED and online label are
                ' left unchanged.
                ConnectionStatus.Text = "   GEN2 Detected (COM" + Str(Comport) + " )  "
                ConnectionStatus.BackColor = Color.DarkOrange
                ConnectionStatus.ForeColor = Color.Yellow
            End If

        End If


    End Sub

End Class

''' <summary>
''' The Help > Install IO Drivers dialog: tells the user how to install the FTDI D2XX USB driver the
''' USB interface board needs. OK, Enter or Escape closes it.
''' </summary>
Public Class FrmFtdiDriverHelp

    Private Const FTDI_D2XX_URL As String = "https://ftdichip.com/drivers/d2xx-drivers/"

    Public Sub New()
        InitializeComponent()
        rtbDriverHelp.Text =
            "The USB interface board connects through an FTDI FT2232H USB bridge, and this software talks to it " &
            "through the FTDI D2XX USB driver. When that driver is missing, the status bar reads ""FTDI Drivers not found""." & vbLf &
            vbLf &
            "To install the driver:" & vbLf &
            vbLf &
            "1. Close this software and unplug the USB interface board." & vbLf &
            "2. Download the D2XX driver setup program for your version of Windows from FTDI:" & vbLf &
            "      " & FTDI_D2XX_URL & vbLf &
            "3. Run the setup program and follow its steps. Administrator rights are needed." & vbLf &
            "4. Plug the USB interface board in again. Windows finishes the installation when it first sees the board." & vbLf &
            "5. Start this software. The status bar reads ""USB interface board connected."" when the board is found." & vbLf &
            vbLf &
            "If the board is still not found, open the Windows Device Manager and check that it is listed under " &
            "Universal Serial Bus controllers as USB Serial Converter A and B. For the board wiring, see Help > EVB Connections."
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the download page in the default browser. A failure to launch is ignored.
    ''' </summary>
    Private Sub rtbDriverHelp_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles rtbDriverHelp.LinkClicked
        Try
            Process.Start(e.LinkText)
        Catch ex As Exception

        End Try
    End Sub

End Class

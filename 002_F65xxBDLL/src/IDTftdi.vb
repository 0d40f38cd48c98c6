Namespace IDTftdi

    ''' <summary>
    ''' What a channel of the USB interface board is used for
    ''' </summary>
    Public Enum FT_ZALNORIA_DESCRIPTION
        DUAL_RS232_HS_A
        DUAL_RS232_HS_B
        INTERRUPT
        SPI
    End Enum

    ''' <summary>
    ''' Selects one channel of an FTDI adapter: its model, its use and, optionally, its serial number
    ''' </summary>
    Public Class FTDI_BOARD_CONFIGURATION
        Public FT_MODEL As FTD2XX.FTDI.FT_DEVICE
        Public FT_DESCRIPTION As FT_ZALNORIA_DESCRIPTION
        Public FT_SPECIFY_SERIAL_NUMBER As Boolean
        Public FT_DESIRED_SERIAL As String = ""
    End Class

End Namespace

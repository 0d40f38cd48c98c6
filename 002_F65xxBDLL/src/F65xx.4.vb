' Builds the device object by defining its structures, creating its IO interface from both board
' configurations, then setting default values.
Imports FtdiMpsseSpi
Imports DorraBex
Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged


    ''' <summary>Create a new object.</summary>
    Sub New(
        ByRef ioConfiguration As IDTftdi.FTDI_BOARD_CONFIGURATION,
        ByRef IoLevelShifterConfiguration As IDTftdi.FTDI_BOARD_CONFIGURATION
    )
        defineDeviceStructures()
        ' Both configurations are passed ByRef, so this call can replace the caller's variables.
        instantiateIoInterface(ioConfiguration, IoLevelShifterConfiguration)
        SetDefaultValue()

    End Sub


End Class

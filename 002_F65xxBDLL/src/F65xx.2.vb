' Lists the F65XX_DEVICE names offered to callers, exposes the stored register property name list,
' and builds the DEVICES table that pairs mask version, chip ID and frequency band with a device
' type. Each call to defineDeviceStructures replaces the whole table.
Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged

    Public ReadOnly Property SUPPORTED_DEVICES As String()
        Get
            ' Starts empty, so an empty array is returned if every enum name is filtered out.
            Dim dev As String() = New String() {}
            Dim devIndex As Int32 = -1
            For Each d As String In System.Enum.GetNames(GetType(F65XX_DEVICE))
                ' Skips R1 revisions and UNKNOWN entries, so F6521R1 is dropped and F6521 is kept.
                If Not (d.EndsWith("R1") Or d.StartsWith("UNKNOWN")) Then
                    devIndex += 1
                    ' Grows the array by one and copies the earlier entries on each match.
                    ReDim Preserve dev(devIndex)
                    dev(devIndex) = d.ToString()
                End If
            Next
            Return dev
        End Get
    End Property

    Public ReadOnly Property RegPropertyNames As List(Of String)
        Get
            Return _RegPropertyNames
        End Get
    End Property


    Private Sub defineDeviceStructures()
        ' An upper bound of 5 gives six entries.
        DEVICES = New DeviceOptions(5) {}
        DEVICES(0) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 1, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 1, .DEVICE_TYPE = F65XX_DEVICE.F6521R1}
        DEVICES(1) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 1, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 2, .DEVICE_TYPE = F65XX_DEVICE.F6522R1}
        DEVICES(2) = New DeviceOptions With {.MASK_VER = 4, .CHIP_ID = 0, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 3, .DEVICE_TYPE = F65XX_DEVICE.F6513R1}
        ' Mask version 5 entries use the same bands as the R1 rows but different chip IDs.
        DEVICES(3) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 2, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 1, .DEVICE_TYPE = F65XX_DEVICE.F6521}
        DEVICES(4) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 4, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 2, .DEVICE_TYPE = F65XX_DEVICE.F6522}
        DEVICES(5) = New DeviceOptions With {.MASK_VER = 5, .CHIP_ID = 6, .TX_RX_TRX = 0, .NUM_CHANNELS = 0, .FREQ_BAND = 3, .DEVICE_TYPE = F65XX_DEVICE.F6513}
    End Sub
End Class

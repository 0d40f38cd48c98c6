Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System.Windows


Partial Public Class F65xx

#Region "Register File Variables"

#End Region 'Register File Variables

    'CH_CTRL
    Public Function write_CH_CTRL(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        ' Builds the CH_CTRL word for one channel from the pvt_ fields whose suffix is that
        ' channel number, then sends it. The returned list holds "REGISTER" with the address
        ' first, then each setting in name order, not bit order. A channel with no matching
        ' REG_CH_CTRL_X_ADDR property or pvt_ field makes GetProperty or GetField return Nothing,
        ' and the GetValue after it throws.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty(String.Format("REG_CH_CTRL_{0}_ADDR", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        ' The address arrived as Object and was narrowed to Byte on the line above, so a property
        ' value above 255 throws OverflowException before this point.
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable CH_MODE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim CH_MODE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_MODE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
' GetValue returns Object, and this conversion to UInt16 throws if the field holds a value outside
' 0 to 65535.
Dim CH_MODE_X_value As UInt16 = CH_MODE_X_field.GetValue(Me)
' The list records each stored value before masking. A value wider than its field shows here in
' full, but only its low bits reach the chip.
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("CH_MODE_{0}", channel), CH_MODE_X_value))

'Retrieve single variable DR_EN_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim DR_EN_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_EN_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim DR_EN_X_value As UInt16 = DR_EN_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("DR_EN_{0}", channel), DR_EN_X_value))

'Retrieve single variable DR_MODE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim DR_MODE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_MODE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim DR_MODE_X_value As UInt16 = DR_MODE_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("DR_MODE_{0}", channel), DR_MODE_X_value))

'Retrieve single variable DR_SET_LSB_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim DR_SET_LSB_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_SET_LSB_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim DR_SET_LSB_X_value As UInt16 = DR_SET_LSB_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("DR_SET_LSB_{0}", channel), DR_SET_LSB_X_value))

'Retrieve single variable PA_EN_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PA_EN_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_EN_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PA_EN_X_value As UInt16 = PA_EN_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PA_EN_{0}", channel), PA_EN_X_value))

'Retrieve single variable PA_MODE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PA_MODE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_MODE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PA_MODE_X_value As UInt16 = PA_MODE_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PA_MODE_{0}", channel), PA_MODE_X_value))

'Retrieve single variable PA_PT_BG_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PA_PT_BG_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_PT_BG_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PA_PT_BG_X_value As UInt16 = PA_PT_BG_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PA_PT_BG_{0}", channel), PA_PT_BG_X_value))

'Retrieve single variable PS_EN_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PS_EN_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_EN_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PS_EN_X_value As UInt16 = PS_EN_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PS_EN_{0}", channel), PS_EN_X_value))

'Retrieve single variable PS_MODE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PS_MODE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_MODE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PS_MODE_X_value As UInt16 = PS_MODE_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PS_MODE_{0}", channel), PS_MODE_X_value))

'Retrieve single variable PS_TRIM_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PS_TRIM_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_TRIM_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PS_TRIM_X_value As UInt16 = PS_TRIM_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PS_TRIM_{0}", channel), PS_TRIM_X_value))

'Retrieve single variable RSV_CTRL_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_CTRL_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_CTRL_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_CTRL_X_value As UInt16 = RSV_CTRL_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_CTRL_{0}", channel), RSV_CTRL_X_value))

'Retrieve single variable VGA1_EN_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim VGA1_EN_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_EN_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim VGA1_EN_X_value As UInt16 = VGA1_EN_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("VGA1_EN_{0}", channel), VGA1_EN_X_value))

'Retrieve single variable VGA1_MODE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim VGA1_MODE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_MODE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim VGA1_MODE_X_value As UInt16 = VGA1_MODE_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("VGA1_MODE_{0}", channel), VGA1_MODE_X_value))
        ' The fields take disjoint bits that cover all 16: VGA1_EN 0, PS_EN 1, DR_EN 2, PA_EN 3,
        ' VGA1_MODE 4, DR_MODE 5, CH_MODE 6, PS_TRIM 7-8, PS_MODE 9, DR_SET_LSB 10-11, PA_PT_BG
        ' 12, RSV_CTRL 13, PA_MODE 14-15. Because they don't overlap, the additions act as a
        ' bitwise Or. A shift or mask that overlapped a neighbour would carry into the next field
        ' instead of merging with it. No term reaches past bit 15, so the UInt32 never exceeds
        ' &HFFFF. Example: PA_MODE 2, PS_TRIM 3 and VGA1_EN 1 give &H8000 + &H180 + &H1 = &H8181.
        Dim REGISTER_VALUE As UInt32 = ((CUInt(CH_MODE_X_value) And &H1) << 6) _
                       + ((CUInt(DR_EN_X_value) And &H1) << 2) _
                       + ((CUInt(DR_MODE_X_value) And &H1) << 5) _
                       + ((CUInt(DR_SET_LSB_X_value) And &H3) << 10) _
                       + ((CUInt(PA_EN_X_value) And &H1) << 3) _
                       + ((CUInt(PA_MODE_X_value) And &H3) << 14) _
                       + ((CUInt(PA_PT_BG_X_value) And &H1) << 12) _
                       + ((CUInt(PS_EN_X_value) And &H1) << 1) _
                       + ((CUInt(PS_MODE_X_value) And &H1) << 9) _
                       + ((CUInt(PS_TRIM_X_value) And &H3) << 7) _
                       + ((CUInt(RSV_CTRL_X_value) And &H1) << 13) _
                       + ((CUInt(VGA1_EN_X_value) And &H1) << 0) _
                       + ((CUInt(VGA1_MODE_X_value) And &H1) << 4) _
                       + (0)

        ' Every lookup runs before this call, so a missing property or field throws with nothing
        ' sent. If WriteRegister throws, the caller gets no list. Every register in this file, the
        ' global ones included, is sent with the same RF_CHAN_REGISTER_IMMEDIATE load and
        ' LOCAL_REG_WRITE mode.
        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)

        Return RegData
    End Function

'    CH_MISC_CTRL
Public Function write_CH_MISC_CTRL(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        ' CH_MISC_CTRL holds one setting, RSV_MISC_CTRL_X, which fills the whole word for the
        ' given channel.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty(String.Format("REG_CH_MISC_CTRL_{0}_ADDR", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable RSV_MISC_CTRL_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_MISC_CTRL_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_MISC_CTRL_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_MISC_CTRL_X_value As UInt16 = RSV_MISC_CTRL_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_MISC_CTRL_{0}", channel), RSV_MISC_CTRL_X_value))
        ' The &HFFFF mask keeps every bit of the UInt16 value, so the stored value is sent
        ' unchanged.
        Dim REGISTER_VALUE As UInt32 = ((CUInt(RSV_MISC_CTRL_X_value) And &HFFFF) << 0) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    CH_SET
Public Function write_CH_SET(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        ' DR_SET_MSB_X is sent with CH_SET, while DR_SET_LSB_X goes out with CH_CTRL. Each call
        ' sends only its own two of those bits, so changing both halves takes both writes.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty(String.Format("REG_CH_SET_{0}_ADDR", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable CH_PWD_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim CH_PWD_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_PWD_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim CH_PWD_X_value As UInt16 = CH_PWD_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("CH_PWD_{0}", channel), CH_PWD_X_value))

'Retrieve single variable DR_SET_MSB_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim DR_SET_MSB_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_SET_MSB_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim DR_SET_MSB_X_value As UInt16 = DR_SET_MSB_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("DR_SET_MSB_{0}", channel), DR_SET_MSB_X_value))

'Retrieve single variable PS_SET_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PS_SET_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_SET_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PS_SET_X_value As UInt16 = PS_SET_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PS_SET_{0}", channel), PS_SET_X_value))

'Retrieve single variable VGA_SET_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim VGA_SET_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA_SET_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim VGA_SET_X_value As UInt16 = VGA_SET_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("VGA_SET_{0}", channel), VGA_SET_X_value))
        ' CH_PWD takes bit 0, VGA_SET bits 1-7, DR_SET_MSB bits 8-9 and PS_SET bits 10-15, all
        ' disjoint, so + acts as Or. Example: CH_PWD 1, VGA_SET &H7F, DR_SET_MSB 1 and PS_SET &H3F
        ' give &H1 + &HFE + &H100 + &HFC00 = &HFDFF.
        Dim REGISTER_VALUE As UInt32 = ((CUInt(CH_PWD_X_value) And &H1) << 0) _
                       + ((CUInt(DR_SET_MSB_X_value) And &H3) << 8) _
                       + ((CUInt(PS_SET_X_value) And &H3F) << 10) _
                       + ((CUInt(VGA_SET_X_value) And &H7F) << 1) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    CH_SPARE
Public Function write_CH_SPARE(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        ' The address property is REG_CH_SPARE1_X_ADDR, and the single setting fills the whole
        ' word.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty(String.Format("REG_CH_SPARE1_{0}_ADDR", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable RSV_SPARE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_SPARE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_SPARE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_SPARE_X_value As UInt16 = RSV_SPARE_X_field.GetValue(Me)
' The reported name is RSV_SPARE1_X, while the field read is pvt_RSV_SPARE_X. Callers that match
' the list by name must use RSV_SPARE1_X.
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_SPARE1_{0}", channel), RSV_SPARE_X_value))
        Dim REGISTER_VALUE As UInt32 = ((CUInt(RSV_SPARE_X_value) And &HFFFF) << 0) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    CLK_CTRL
Public Function write_CLK_CTRL() As List(Of KeyValuePair(Of String, UInt16))
        ' CLK_CTRL is global, so the property and field names are fixed and no channel is taken.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty("REG_CLK_CTRL_ADDR", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable ADC_CLK_HIGH. Append to list, and then accumulate its value in REGISTER_VALUE
Dim ADC_CLK_HIGH_field As Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_HIGH", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim ADC_CLK_HIGH_value As UInt16 = ADC_CLK_HIGH_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("ADC_CLK_HIGH"), ADC_CLK_HIGH_value))

'Retrieve single variable ADC_CLK_LOW. Append to list, and then accumulate its value in REGISTER_VALUE
Dim ADC_CLK_LOW_field As Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_LOW", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim ADC_CLK_LOW_value As UInt16 = ADC_CLK_LOW_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("ADC_CLK_LOW"), ADC_CLK_LOW_value))

'Retrieve single variable BASE_CLK_CTRL. Append to list, and then accumulate its value in REGISTER_VALUE
Dim BASE_CLK_CTRL_field As Reflection.FieldInfo = meType.GetField("pvt_BASE_CLK_CTRL", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim BASE_CLK_CTRL_value As UInt16 = BASE_CLK_CTRL_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("BASE_CLK_CTRL"), BASE_CLK_CTRL_value))

'Retrieve single variable RSV_CLK_CTRL. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_CLK_CTRL_field As Reflection.FieldInfo = meType.GetField("pvt_RSV_CLK_CTRL", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_CLK_CTRL_value As UInt16 = RSV_CLK_CTRL_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_CLK_CTRL"), RSV_CLK_CTRL_value))
        ' Four 4-bit fields: ADC_CLK_LOW takes bits 0-3, ADC_CLK_HIGH 4-7, BASE_CLK_CTRL 8-11 and
        ' RSV_CLK_CTRL 12-15. Example: ADC_CLK_LOW 3, ADC_CLK_HIGH &HA and BASE_CLK_CTRL 1 give
        ' &H3 + &HA0 + &H100 = &H1A3.
        Dim REGISTER_VALUE As UInt32 = ((CUInt(ADC_CLK_HIGH_value) And &HF) << 4) _
                       + ((CUInt(ADC_CLK_LOW_value) And &HF) << 0) _
                       + ((CUInt(BASE_CLK_CTRL_value) And &HF) << 8) _
                       + ((CUInt(RSV_CLK_CTRL_value) And &HF) << 12) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    COMM_SPARE
Public Function write_COMM_SPARE(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        ' The channel only picks REG_COMM_SPARE_X_ADDR and pvt_RSV_COMM_SPARE_X. The single
        ' setting fills the whole word, as in the other spare registers.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty(String.Format("REG_COMM_SPARE_{0}_ADDR", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable RSV_COMM_SPARE_X. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_COMM_SPARE_X_field As Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_COMM_SPARE_{0}", channel), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_COMM_SPARE_X_value As UInt16 = RSV_COMM_SPARE_X_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_COMM_SPARE_{0}", channel), RSV_COMM_SPARE_X_value))
        Dim REGISTER_VALUE As UInt32 = ((CUInt(RSV_COMM_SPARE_X_value) And &HFFFF) << 0) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    CTRL_CFG
Public Function write_CTRL_CFG() As List(Of KeyValuePair(Of String, UInt16))
        ' CTRL_CFG is global, so the property and field names are fixed and no channel is taken.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty("REG_CTRL_CFG_ADDR", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable GLOBAL_PWD. Append to list, and then accumulate its value in REGISTER_VALUE
Dim GLOBAL_PWD_field As Reflection.FieldInfo = meType.GetField("pvt_GLOBAL_PWD", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim GLOBAL_PWD_value As UInt16 = GLOBAL_PWD_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("GLOBAL_PWD"), GLOBAL_PWD_value))

'Retrieve single variable RSV_GLOBAL. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_GLOBAL_field As Reflection.FieldInfo = meType.GetField("pvt_RSV_GLOBAL", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_GLOBAL_value As UInt16 = RSV_GLOBAL_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_GLOBAL"), RSV_GLOBAL_value))

'Retrieve single variable SA_INDEX. Append to list, and then accumulate its value in REGISTER_VALUE
Dim SA_INDEX_field As Reflection.FieldInfo = meType.GetField("pvt_SA_INDEX", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim SA_INDEX_value As UInt16 = SA_INDEX_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("SA_INDEX"), SA_INDEX_value))

'Retrieve single variable SCAN_MODE. Append to list, and then accumulate its value in REGISTER_VALUE
Dim SCAN_MODE_field As Reflection.FieldInfo = meType.GetField("pvt_SCAN_MODE", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim SCAN_MODE_value As UInt16 = SCAN_MODE_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("SCAN_MODE"), SCAN_MODE_value))
        ' SA_INDEX takes bits 0-2, SCAN_MODE bit 3, GLOBAL_PWD bit 4 and RSV_GLOBAL bits 5-15 (11
        ' bits). Example: SA_INDEX 5, SCAN_MODE 1 and GLOBAL_PWD 1 give 5 + 8 + 16 = 29 (&H1D).
        Dim REGISTER_VALUE As UInt32 = ((CUInt(GLOBAL_PWD_value) And &H1) << 4) _
                       + ((CUInt(RSV_GLOBAL_value) And &H7FF) << 5) _
                       + ((CUInt(SA_INDEX_value) And &H7) << 0) _
                       + ((CUInt(SCAN_MODE_value) And &H1) << 3) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

'    PCM_CTRL
Public Function write_PCM_CTRL() As List(Of KeyValuePair(Of String, UInt16))
        ' PCM_CTRL is global, so the property and field names are fixed and no channel is taken.
        Dim RegData As New List(Of KeyValuePair(Of String, UInt16))


        ' Load all variables of the register
        Dim register_address As Byte = meType.GetProperty("REG_PCM_CTRL_ADDR", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(Me)
        RegData.Add(New KeyValuePair(Of String, UInt16)("REGISTER", register_address))

'Retrieve single variable PCM_CH_SEL. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PCM_CH_SEL_field As Reflection.FieldInfo = meType.GetField("pvt_PCM_CH_SEL", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PCM_CH_SEL_value As UInt16 = PCM_CH_SEL_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PCM_CH_SEL"), PCM_CH_SEL_value))

'Retrieve single variable PCM_CLK_DIV. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PCM_CLK_DIV_field As Reflection.FieldInfo = meType.GetField("pvt_PCM_CLK_DIV", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PCM_CLK_DIV_value As UInt16 = PCM_CLK_DIV_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PCM_CLK_DIV"), PCM_CLK_DIV_value))

'Retrieve single variable PCM_START. Append to list, and then accumulate its value in REGISTER_VALUE
Dim PCM_START_field As Reflection.FieldInfo = meType.GetField("pvt_PCM_START", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim PCM_START_value As UInt16 = PCM_START_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("PCM_START"), PCM_START_value))

'Retrieve single variable RSV_PCM_CTRL. Append to list, and then accumulate its value in REGISTER_VALUE
Dim RSV_PCM_CTRL_field As Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_CTRL", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
Dim RSV_PCM_CTRL_value As UInt16 = RSV_PCM_CTRL_field.GetValue(Me)
RegData.Add(New KeyValuePair(Of String, UInt16)(String.Format("RSV_PCM_CTRL"), RSV_PCM_CTRL_value))
        ' PCM_START takes bit 0, PCM_CH_SEL bits 1-2, PCM_CLK_DIV bits 3-6 and RSV_PCM_CTRL bits
        ' 7-15 (9 bits). Example: PCM_START 1, PCM_CH_SEL 2 and PCM_CLK_DIV 9 give 1 + 4 + 72 = 77
        ' (&H4D).
        Dim REGISTER_VALUE As UInt32 = ((CUInt(PCM_CH_SEL_value) And &H3) << 1) _
                       + ((CUInt(PCM_CLK_DIV_value) And &HF) << 3) _
                       + ((CUInt(PCM_START_value) And &H1) << 0) _
                       + ((CUInt(RSV_PCM_CTRL_value) And &H1FF) << 7) _
                       + (0)

        Call WriteRegister(register_address, REGISTER_VALUE, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        Return RegData
    End Function

End Class

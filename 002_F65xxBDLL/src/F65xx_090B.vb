' Packs software-held bitfield values into 16-bit register words and writes each word to the
' device, with one method per register. Each method first finds the register address property and
' the backing fields by name through reflection on meType. It then records every field value in a
' list, after a leading "REGISTER" entry that holds the address. Next it masks and shifts the same
' fields into one data word and passes that word to WriteRegister, using an immediate register
' load and a local register write. Only write_PDET_CTRL takes a channel; it builds every name from
' the channel number, so one method serves each suffixed copy of the register. The fields must be
' set before the call; none of these methods changes them.
Option Strict Off
Option Explicit On

Imports System.Reflection

Partial Public Class F65xx
    Implements System.ComponentModel.INotifyPropertyChanged

#Region "methods"

    ''' <summary>
    ''' Serialises the per-channel PDET control fields into one register word and writes it. The
    ''' returned list pairs each field name, carrying the channel suffix, with the value that was
    ''' read. The channel parameter is used only to form member names; the method never assigns to
    ''' it.
    ''' </summary>
    Public Function write_PDET_CTRL(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UShort))
      Dim l As New List(Of KeyValuePair(Of String, UShort))
      ' The channel is formatted into the member name, so channel 2 looks up
      ' "REG_PDET_CTRL_2_ADDR". A channel with no matching property makes GetProperty return
      ' Nothing, and the GetValue call on the same line then throws. The assignment from the
      ' Object result to Byte compiles only because Option Strict is Off.
      Dim REG_ADDR As Byte = meType.GetProperty(String.Format("REG_PDET_CTRL_{0}_ADDR", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_ADDR))
      ' These flags match private and public instance fields, which is why the pvt_ backing fields
      ' are found. Shared fields are not matched, because BindingFlags.Static is absent.
      Dim pvt_PDET_ATEST As FieldInfo = meType.GetField(String.Format("pvt_PDET_ATEST_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      ' The Object returned by GetValue is converted to UShort implicitly. A stored value outside
      ' 0 to 65535 raises an OverflowException here, before anything is written.
      Dim PDET_ATEST As UShort = pvt_PDET_ATEST.GetValue(Me)
      ' The list records the value as stored, not the masked value. A field holding more bits than
      ' its slot therefore shows a different number here than the one that reaches the register.
      l.Add(New KeyValuePair(Of String, UShort)(String.Format("PDET_ATEST_{0}", channel), PDET_ATEST))
      Dim pvt_PDET_EN As FieldInfo = meType.GetField(String.Format("pvt_PDET_EN_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim PDET_EN As UShort = pvt_PDET_EN.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)(String.Format("PDET_EN_{0}", channel), PDET_EN))
      Dim pvt_PDET_IBIAS As FieldInfo = meType.GetField(String.Format("pvt_PDET_IBIAS_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim PDET_IBIAS As UShort = pvt_PDET_IBIAS.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)(String.Format("PDET_IBIAS_{0}", channel), PDET_IBIAS))
      Dim pvt_PDET_VCM_BIAS As FieldInfo = meType.GetField(String.Format("pvt_PDET_VCM_BIAS_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim PDET_VCM_BIAS As UShort = pvt_PDET_VCM_BIAS.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)(String.Format("PDET_VCM_BIAS_{0}", channel), PDET_VCM_BIAS))
      Dim pvt_RSV_PDET_CTRL As FieldInfo = meType.GetField(String.Format("pvt_RSV_PDET_CTRL_{0}", channel), BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim RSV_PDET_CTRL As UShort = pvt_RSV_PDET_CTRL.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)(String.Format("RSV_PDET_CTRL_{0}", channel), RSV_PDET_CTRL))
      ' Layout: EN bit 0, IBIAS bits 1-3, VCM_BIAS bits 4-6, ATEST bits 7-9, and the reserved
      ' field bits 10-15. The masks keep the slots from overlapping, so adding them gives the same
      ' result as a bitwise OR. For example, ATEST=2, EN=1, IBIAS=3, VCM_BIAS=5 and RSV=0 give
      ' 256+1+6+80 = 343 (&H157). The fields are read again through reflection rather than reusing
      ' the locals above.
      Dim data As UInteger = (((CType(pvt_PDET_ATEST.GetValue(Me), UInteger) And &H7) << 7) + ((CType(pvt_PDET_EN.GetValue(Me), UInteger) And &H1) << 0) + ((CType(pvt_PDET_IBIAS.GetValue(Me), UInteger) And &H7) << 1) + ((CType(pvt_PDET_VCM_BIAS.GetValue(Me), UInteger) And &H7) << 4) + ((CType(pvt_RSV_PDET_CTRL.GetValue(Me), UInteger) And &H3F) << 10) + &H0)
      ' The write happens only after the whole list is built. If WriteRegister throws, the caller
      ' gets no list.
      WriteRegister(REG_ADDR, data, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
      ' The returned list holds the address entry first, followed by the fields in the order they
      ' were read.
      Return l
    End Function

    ''' <summary>
    ''' Builds the PTAT bias configuration word from nine fields and writes it to a single,
    ''' unchannelled register. The returned list reports the address and each field's stored value.
    ''' </summary>
    Public Function write_PTAT_BIAS_CFG() As List(Of KeyValuePair(Of String, UShort))
      Dim l As New List(Of KeyValuePair(Of String, UShort))
      ' The property name is fixed here. A missing property makes GetProperty return Nothing, and
      ' the chained GetValue then throws.
      Dim REG_ADDR As Byte = meType.GetProperty("REG_PTAT_BIAS_CFG_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_ADDR))
      Dim pvt_MB_BG_SEL As FieldInfo = meType.GetField("pvt_MB_BG_SEL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_BG_SEL As UShort = pvt_MB_BG_SEL.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_BG_SEL", MB_BG_SEL))
      Dim pvt_MB_EN As FieldInfo = meType.GetField("pvt_MB_EN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_EN As UShort = pvt_MB_EN.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_EN", MB_EN))
      Dim pvt_MB_PT2_EN As FieldInfo = meType.GetField("pvt_MB_PT2_EN", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_PT2_EN As UShort = pvt_MB_PT2_EN.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_PT2_EN", MB_PT2_EN))
      Dim pvt_MB_PT2_SLOPE As FieldInfo = meType.GetField("pvt_MB_PT2_SLOPE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_PT2_SLOPE As UShort = pvt_MB_PT2_SLOPE.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_PT2_SLOPE", MB_PT2_SLOPE))
      Dim pvt_MB_PT_ADJ As FieldInfo = meType.GetField("pvt_MB_PT_ADJ", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_PT_ADJ As UShort = pvt_MB_PT_ADJ.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_PT_ADJ", MB_PT_ADJ))
      Dim pvt_MB_R_SEL As FieldInfo = meType.GetField("pvt_MB_R_SEL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim MB_R_SEL As UShort = pvt_MB_R_SEL.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("MB_R_SEL", MB_R_SEL))
      ' The reserved fields are read and written back like any other field, so their stored values
      ' reach the register exactly as held after masking.
      Dim pvt_RSV_PTAT_15_12 As FieldInfo = meType.GetField("pvt_RSV_PTAT_15_12", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim RSV_PTAT_15_12 As UShort = pvt_RSV_PTAT_15_12.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("RSV_PTAT_15_12", RSV_PTAT_15_12))
      Dim pvt_RSV_PTAT_2 As FieldInfo = meType.GetField("pvt_RSV_PTAT_2", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim RSV_PTAT_2 As UShort = pvt_RSV_PTAT_2.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("RSV_PTAT_2", RSV_PTAT_2))
      Dim pvt_RSV_PTAT_4 As FieldInfo = meType.GetField("pvt_RSV_PTAT_4", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim RSV_PTAT_4 As UShort = pvt_RSV_PTAT_4.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("RSV_PTAT_4", RSV_PTAT_4))
      ' Layout: R_SEL bit 0, BG_SEL bit 1, RSV_PTAT_2 bit 2, EN bit 3, RSV_PTAT_4 bit 4, PT_ADJ
      ' bits 5-7, PT2_EN bit 8, PT2_SLOPE bits 9-11, and RSV_PTAT_15_12 bits 12-15. For example,
      ' EN=1, PT_ADJ=4, PT2_SLOPE=2 and R_SEL=1 give 8+128+1024+1 = 1161 (&H489). The masks stop
      ' spill-over: PT_ADJ=9 becomes 9 And 7 = 1, so it contributes 32. Unmasked, it would have
      ' been 288 and set the PT2_EN bit.
      Dim data As UInteger = (((CType(pvt_MB_BG_SEL.GetValue(Me), UInteger) And &H1) << 1) + ((CType(pvt_MB_EN.GetValue(Me), UInteger) And &H1) << 3) + ((CType(pvt_MB_PT2_EN.GetValue(Me), UInteger) And &H1) << 8) + ((CType(pvt_MB_PT2_SLOPE.GetValue(Me), UInteger) And &H7) << 9) + ((CType(pvt_MB_PT_ADJ.GetValue(Me), UInteger) And &H7) << 5) + ((CType(pvt_MB_R_SEL.GetValue(Me), UInteger) And &H1) << 0) + ((CType(pvt_RSV_PTAT_15_12.GetValue(Me), UInteger) And &HF) << 12) + ((CType(pvt_RSV_PTAT_2.GetValue(Me), UInteger) And &H1) << 2) + ((CType(pvt_RSV_PTAT_4.GetValue(Me), UInteger) And &H1) << 4) + &H0)
      ' Uses the same load and SPI mode as the other register writes here. A change to either
      ' argument should be weighed against all of them.
      WriteRegister(REG_ADDR, data, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
      Return l
    End Function

    ''' <summary>
    ''' Writes the single 16-bit scratch field unchanged to its register and reports it. This makes
    ''' it the simplest of these write paths.
    ''' </summary>
    Public Function write_SCRATCH() As List(Of KeyValuePair(Of String, UShort))
      Dim l As New List(Of KeyValuePair(Of String, UShort))
      Dim REG_ADDR As Byte = meType.GetProperty("REG_SCRATCH_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_ADDR))
      Dim pvt_SCRATCH As FieldInfo = meType.GetField("pvt_SCRATCH", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SCRATCH As UShort = pvt_SCRATCH.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SCRATCH", SCRATCH))
      ' The mask &HFFFF covers the whole word, so a value such as &H1234 is written as &H1234.
      ' Only bits above 15 would be dropped.
      Dim data As UInteger = (((CType(pvt_SCRATCH.GetValue(Me), UInteger) And &HFFFF) << 0) + &H0)
      WriteRegister(REG_ADDR, data, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
      Return l
    End Function

    ''' <summary>
    ''' Packs the SRAM test, IO test and reserved test-control fields into one word and writes it.
    ''' The list reports each field's stored value.
    ''' </summary>
    Public Function write_TEST_CTRL() As List(Of KeyValuePair(Of String, UShort))
      Dim l As New List(Of KeyValuePair(Of String, UShort))
      Dim REG_ADDR As Byte = meType.GetProperty("REG_TEST_CTRL_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_ADDR))
      Dim pvt_IO_TEST As FieldInfo = meType.GetField("pvt_IO_TEST", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim IO_TEST As UShort = pvt_IO_TEST.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("IO_TEST", IO_TEST))
      Dim pvt_RSV_TEST_CTRL As FieldInfo = meType.GetField("pvt_RSV_TEST_CTRL", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim RSV_TEST_CTRL As UShort = pvt_RSV_TEST_CTRL.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("RSV_TEST_CTRL", RSV_TEST_CTRL))
      Dim pvt_SRAM_BIST As FieldInfo = meType.GetField("pvt_SRAM_BIST", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SRAM_BIST As UShort = pvt_SRAM_BIST.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SRAM_BIST", SRAM_BIST))
      Dim pvt_SRAM_CRC As FieldInfo = meType.GetField("pvt_SRAM_CRC", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SRAM_CRC As UShort = pvt_SRAM_CRC.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SRAM_CRC", SRAM_CRC))
      Dim pvt_SRAM_DONE As FieldInfo = meType.GetField("pvt_SRAM_DONE", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SRAM_DONE As UShort = pvt_SRAM_DONE.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SRAM_DONE", SRAM_DONE))
      Dim pvt_SRAM_ERR As FieldInfo = meType.GetField("pvt_SRAM_ERR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SRAM_ERR As UShort = pvt_SRAM_ERR.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SRAM_ERR", SRAM_ERR))
      Dim pvt_SRAM_INIT As FieldInfo = meType.GetField("pvt_SRAM_INIT", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim SRAM_INIT As UShort = pvt_SRAM_INIT.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("SRAM_INIT", SRAM_INIT))
      ' Layout: SRAM_INIT bit 0, SRAM_BIST bit 1, SRAM_CRC bit 2, IO_TEST bit 3, SRAM_ERR bits
      ' 4-6, SRAM_DONE bit 7, and RSV_TEST_CTRL bits 8-15. For example, SRAM_ERR=5 and
      ' RSV_TEST_CTRL=&HA5 with everything else zero give &H50 + &HA500 = &HA550. Fields such as
      ' DONE and ERR are written from whatever is stored, like every other field.
      Dim data As UInteger = (((CType(pvt_IO_TEST.GetValue(Me), UInteger) And &H1) << 3) + ((CType(pvt_RSV_TEST_CTRL.GetValue(Me), UInteger) And &HFF) << 8) + ((CType(pvt_SRAM_BIST.GetValue(Me), UInteger) And &H1) << 1) + ((CType(pvt_SRAM_CRC.GetValue(Me), UInteger) And &H1) << 2) + ((CType(pvt_SRAM_DONE.GetValue(Me), UInteger) And &H1) << 7) + ((CType(pvt_SRAM_ERR.GetValue(Me), UInteger) And &H7) << 4) + ((CType(pvt_SRAM_INIT.GetValue(Me), UInteger) And &H1) << 0) + &H0)
      WriteRegister(REG_ADDR, data, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
      Return l
    End Function

    ''' <summary>
    ''' Packs sixteen single-bit test mux selects into one register word and writes it. Each
    ''' TEST_MUXn field owns exactly one bit.
    ''' </summary>
    Public Function write_TEST_MUX() As List(Of KeyValuePair(Of String, UShort))
      Dim l As New List(Of KeyValuePair(Of String, UShort))
      ' The address comes from the REG_TEST_MUX_ADDR property, which must exist on the instance
      ' for the write to proceed.
      Dim REG_ADDR As Byte = meType.GetProperty("REG_TEST_MUX_ADDR", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("REGISTER", REG_ADDR))
      Dim pvt_TEST_MUX1 As FieldInfo = meType.GetField("pvt_TEST_MUX1", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX1 As UShort = pvt_TEST_MUX1.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX1", TEST_MUX1))
      Dim pvt_TEST_MUX10 As FieldInfo = meType.GetField("pvt_TEST_MUX10", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX10 As UShort = pvt_TEST_MUX10.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX10", TEST_MUX10))
      Dim pvt_TEST_MUX11 As FieldInfo = meType.GetField("pvt_TEST_MUX11", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX11 As UShort = pvt_TEST_MUX11.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX11", TEST_MUX11))
      Dim pvt_TEST_MUX12 As FieldInfo = meType.GetField("pvt_TEST_MUX12", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX12 As UShort = pvt_TEST_MUX12.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX12", TEST_MUX12))
      Dim pvt_TEST_MUX13 As FieldInfo = meType.GetField("pvt_TEST_MUX13", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX13 As UShort = pvt_TEST_MUX13.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX13", TEST_MUX13))
      Dim pvt_TEST_MUX14 As FieldInfo = meType.GetField("pvt_TEST_MUX14", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX14 As UShort = pvt_TEST_MUX14.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX14", TEST_MUX14))
      Dim pvt_TEST_MUX15 As FieldInfo = meType.GetField("pvt_TEST_MUX15", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX15 As UShort = pvt_TEST_MUX15.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX15", TEST_MUX15))
      Dim pvt_TEST_MUX16 As FieldInfo = meType.GetField("pvt_TEST_MUX16", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX16 As UShort = pvt_TEST_MUX16.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX16", TEST_MUX16))
      Dim pvt_TEST_MUX2 As FieldInfo = meType.GetField("pvt_TEST_MUX2", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX2 As UShort = pvt_TEST_MUX2.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX2", TEST_MUX2))
      Dim pvt_TEST_MUX3 As FieldInfo = meType.GetField("pvt_TEST_MUX3", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX3 As UShort = pvt_TEST_MUX3.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX3", TEST_MUX3))
      Dim pvt_TEST_MUX4 As FieldInfo = meType.GetField("pvt_TEST_MUX4", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX4 As UShort = pvt_TEST_MUX4.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX4", TEST_MUX4))
      Dim pvt_TEST_MUX5 As FieldInfo = meType.GetField("pvt_TEST_MUX5", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX5 As UShort = pvt_TEST_MUX5.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX5", TEST_MUX5))
      Dim pvt_TEST_MUX6 As FieldInfo = meType.GetField("pvt_TEST_MUX6", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX6 As UShort = pvt_TEST_MUX6.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX6", TEST_MUX6))
      Dim pvt_TEST_MUX7 As FieldInfo = meType.GetField("pvt_TEST_MUX7", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX7 As UShort = pvt_TEST_MUX7.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX7", TEST_MUX7))
      Dim pvt_TEST_MUX8 As FieldInfo = meType.GetField("pvt_TEST_MUX8", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX8 As UShort = pvt_TEST_MUX8.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX8", TEST_MUX8))
      Dim pvt_TEST_MUX9 As FieldInfo = meType.GetField("pvt_TEST_MUX9", BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
      Dim TEST_MUX9 As UShort = pvt_TEST_MUX9.GetValue(Me)
      l.Add(New KeyValuePair(Of String, UShort)("TEST_MUX9", TEST_MUX9))
      ' TEST_MUXn lands on bit n-1, set by its shift and not by its position in the sum, which
      ' follows text order (1, 10 to 16, then 2 to 9). Each value is masked to one bit, so a
      ' stored 2 contributes 0. For example, TEST_MUX1=1 and TEST_MUX16=1 give 1 + 32768 = &H8001.
      Dim data As UInteger = (((CType(pvt_TEST_MUX1.GetValue(Me), UInteger) And &H1) << 0) + ((CType(pvt_TEST_MUX10.GetValue(Me), UInteger) And &H1) << 9) + ((CType(pvt_TEST_MUX11.GetValue(Me), UInteger) And &H1) << 10) + ((CType(pvt_TEST_MUX12.GetValue(Me), UInteger) And &H1) << 11) + ((CType(pvt_TEST_MUX13.GetValue(Me), UInteger) And &H1) << 12) + ((CType(pvt_TEST_MUX14.GetValue(Me), UInteger) And &H1) << 13) + ((CType(pvt_TEST_MUX15.GetValue(Me), UInteger) And &H1) << 14) + ((CType(pvt_TEST_MUX16.GetValue(Me), UInteger) And &H1) << 15) + ((CType(pvt_TEST_MUX2.GetValue(Me), UInteger) And &H1) << 1) + ((CType(pvt_TEST_MUX3.GetValue(Me), UInteger) And &H1) << 2) + ((CType(pvt_TEST_MUX4.GetValue(Me), UInteger) And &H1) << 3) + ((CType(pvt_TEST_MUX5.GetValue(Me), UInteger) And &H1) << 4) + ((CType(pvt_TEST_MUX6.GetValue(Me), UInteger) And &H1) << 5) + ((CType(pvt_TEST_MUX7.GetValue(Me), UInteger) And &H1) << 6) + ((CType(pvt_TEST_MUX8.GetValue(Me), UInteger) And &H1) << 7) + ((CType(pvt_TEST_MUX9.GetValue(Me), UInteger) And &H1) << 8) + &H0)
      WriteRegister(REG_ADDR, data, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
      ' The list follows the same text order, so the entries are not in bit order. Callers that
      ' index the list by position must expect TEST_MUX10 second.
      Return l
    End Function

#End Region

  End Class

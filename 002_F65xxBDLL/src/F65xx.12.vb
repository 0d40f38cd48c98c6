Imports System.ComponentModel
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports System.Xml
Imports F65xxB_DLL.FtdiMpsseSpi

Partial Class F65xx
    Implements INotifyPropertyChanged


#Region "Private variables"


#End Region

#Region "Register Write and Read routines"

#End Region

    ''' <summary>
    ''' Read a specific Power Detect Control register and update only that register's properties
    ''' </summary>
    ''' <param name="channel"></param>
    Public Sub read_PDET_CTRL(ByRef channel As Byte)

        ' channel must match an existing REG_PDET_CTRL_<n>_ADDR property and pvt_PDET_*_<n>
        ' fields. Otherwise GetProperty or GetField returns Nothing and the call throws
        ' NullReferenceException.
        Dim regAddr As Byte = meType.GetProperty(String.Format("REG_PDET_CTRL_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_PDET_ATEST_ch As FieldInfo = meType.GetField(String.Format("pvt_PDET_ATEST_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_PDET_EN_ch As FieldInfo = meType.GetField(String.Format("pvt_PDET_EN_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_PDET_IBIAS_ch As FieldInfo = meType.GetField(String.Format("pvt_PDET_IBIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_PDET_VCM_BIAS_ch As FieldInfo = meType.GetField(String.Format("pvt_PDET_VCM_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_PDET_CTRL_ch As FieldInfo = meType.GetField(String.Format("pvt_RSV_PDET_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        ' Bit layout: 0 EN, 1-3 IBIAS, 4-6 VCM_BIAS, 7-9 ATEST, 10-15 RSV. For example, 0x1234
        ' decodes to EN 0, IBIAS 2, VCM_BIAS 3, ATEST 4 and RSV 4.
        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: ATEST
        pvt_PDET_ATEST_ch.SetValue(Me, CUShort((rd_reg And &H380) >> 7)) 'Mask and shift value

        'Field: EN
        pvt_PDET_EN_ch.SetValue(Me, CUShort((rd_reg And &H1) >> 0)) 'Mask and shift value

        'Field: IBIAS
        pvt_PDET_IBIAS_ch.SetValue(Me, CUShort((rd_reg And &HE) >> 1)) 'Mask and shift value

        'Field: VCM_BIAS
        pvt_PDET_VCM_BIAS_ch.SetValue(Me, CUShort((rd_reg And &H70) >> 4)) 'Mask and shift value

        'Field: RSV_PDET_CTRL
        pvt_RSV_PDET_CTRL_ch.SetValue(Me, CUShort((rd_reg And &HFC00) >> 10)) 'Mask and shift value

    End Sub

    ''' <summary>
    ''' Read the PTAT_BIAS_CFG register and update only that register's properties
    ''' </summary>
    Public Sub read_PTAT_BIAS_CFG()

        ' Bit layout: 0 R_SEL, 1 BG_SEL, 2 RSV_2, 3 EN, 4 RSV_4, 5-7 PT_ADJ, 8 PT2_EN, 9-11
        ' PT2_SLOPE, 12-15 RSV. Together the fields cover all 16 bits.
        Dim regAddr As Byte = meType.GetProperty("REG_PTAT_BIAS_CFG_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_MB_BG_SEL As FieldInfo = meType.GetField("pvt_MB_BG_SEL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_MB_EN As FieldInfo = meType.GetField("pvt_MB_EN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_MB_PT2_SLOPE As FieldInfo = meType.GetField("pvt_MB_PT2_SLOPE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_MB_PT_ADJ As FieldInfo = meType.GetField("pvt_MB_PT_ADJ", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_MB_PT2_EN As FieldInfo = meType.GetField("pvt_MB_PT2_EN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_MB_R_SEL As FieldInfo = meType.GetField("pvt_MB_R_SEL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_PTAT_2 As FieldInfo = meType.GetField("pvt_RSV_PTAT_2", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_PTAT_15_12 As FieldInfo = meType.GetField("pvt_RSV_PTAT_15_12", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_PTAT_4 As FieldInfo = meType.GetField("pvt_RSV_PTAT_4", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: MB_BG_SEL
        pvt_MB_BG_SEL.SetValue(Me, CUShort((rd_reg And &H2) >> 1)) 'Mask and shift value

        'Field: MB_EN
        pvt_MB_EN.SetValue(Me, CUShort((rd_reg And &H8) >> 3)) 'Mask and shift value

        'Field: MB_PT2_SLOPE
        pvt_MB_PT2_SLOPE.SetValue(Me, CUShort((rd_reg And &HE00) >> 9)) 'Mask and shift value

        'Field: MB_PT_ADJ
        pvt_MB_PT_ADJ.SetValue(Me, CUShort((rd_reg And &HE0) >> 5)) 'Mask and shift value

        'Field: MB_PT2_EN
        pvt_MB_PT2_EN.SetValue(Me, CUShort((rd_reg And &H100) >> 8)) 'Mask and shift value

        'Field: MB_R_SEL
        pvt_MB_R_SEL.SetValue(Me, CUShort((rd_reg And &H1) >> 0)) 'Mask and shift value

        'Field: RSV_PTAT_2
        pvt_RSV_PTAT_2.SetValue(Me, CUShort((rd_reg And &H4) >> 2)) 'Mask and shift value

        'Field: RSV_PTAT_15_12
        pvt_RSV_PTAT_15_12.SetValue(Me, CUShort((rd_reg And &HF000) >> 12)) 'Mask and shift value

        'Field: RSV_PTAT_4
        pvt_RSV_PTAT_4.SetValue(Me, CUShort((rd_reg And &H10) >> 4)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read the SCRATCH register and update only that register's properties
    ''' </summary>
    Public Sub read_SCRATCH()

        Dim regAddr As Byte = meType.GetProperty("REG_SCRATCH_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_SCRATCH As FieldInfo = meType.GetField("pvt_SCRATCH", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        ' SCRATCH takes the whole 16-bit value with no shift.
        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: SCRATCH
        pvt_SCRATCH.SetValue(Me, CUShort((rd_reg And &HFFFF) >> 0)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read the TEMP_DATA register and update only that register's properties
    ''' </summary>
    Public Sub read_TEMP_DATA()

        Dim regAddr As Byte = meType.GetProperty("REG_TEMP_DATA_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_ADC_DONE_TEMP As FieldInfo = meType.GetField("pvt_ADC_DONE_TEMP", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_DATA_TEMP As FieldInfo = meType.GetField("pvt_DATA_TEMP", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_TEMP As FieldInfo = meType.GetField("pvt_RSV_TEMP", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        ' Bit layout: 0-9 DATA_TEMP (0 to 1023), 10 ADC_DONE_TEMP, 11-15 RSV_TEMP.
        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: ADC_DONE_TEMP
        pvt_ADC_DONE_TEMP.SetValue(Me, CUShort((rd_reg And &H400) >> 10)) 'Mask and shift value

        'Field: DATA_TEMP
        pvt_DATA_TEMP.SetValue(Me, CUShort((rd_reg And &H3FF) >> 0)) 'Mask and shift value

        'Field: RSV_TEMP
        pvt_RSV_TEMP.SetValue(Me, CUShort((rd_reg And &HF800) >> 11)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read the TEST_CTRL register and update only that register's properties
    ''' </summary>
    Public Sub read_TEST_CTRL()

        Dim regAddr As Byte = meType.GetProperty("REG_TEST_CTRL_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_IO_TEST As FieldInfo = meType.GetField("pvt_IO_TEST", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_SRAM_BIST As FieldInfo = meType.GetField("pvt_SRAM_BIST", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_SRAM_CRC As FieldInfo = meType.GetField("pvt_SRAM_CRC", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_SRAM_DONE As FieldInfo = meType.GetField("pvt_SRAM_DONE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_SRAM_ERR As FieldInfo = meType.GetField("pvt_SRAM_ERR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_SRAM_INIT As FieldInfo = meType.GetField("pvt_SRAM_INIT", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_TEST_CTRL As FieldInfo = meType.GetField("pvt_RSV_TEST_CTRL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        ' Bit layout: 0 INIT, 1 BIST, 2 CRC, 3 IO_TEST, 4 ERR, 7 DONE, 8-15 RSV. Bits 5 and 6 are
        ' not stored in any field.
        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: IO_TEST
        pvt_IO_TEST.SetValue(Me, CUShort((rd_reg And &H8) >> 3)) 'Mask and shift value

        'Field: SRAM_BIST
        pvt_SRAM_BIST.SetValue(Me, CUShort((rd_reg And &H2) >> 1)) 'Mask and shift value

        'Field: SRAM_CRC
        pvt_SRAM_CRC.SetValue(Me, CUShort((rd_reg And &H4) >> 2)) 'Mask and shift value

        'Field: SRAM_DONE
        pvt_SRAM_DONE.SetValue(Me, CUShort((rd_reg And &H80) >> 7)) 'Mask and shift value

        'Field: SRAM_ERR
        pvt_SRAM_ERR.SetValue(Me, CUShort((rd_reg And &H10) >> 4)) 'Mask and shift value

        'Field: SRAM_INIT
        pvt_SRAM_INIT.SetValue(Me, CUShort((rd_reg And &H1) >> 0)) 'Mask and shift value

        'Field: RSV_TEST_CTRL
        pvt_RSV_TEST_CTRL.SetValue(Me, CUShort((rd_reg And &HFF00) >> 8)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read the TEST_MUX register and update only that register's properties
    ''' </summary>
    Public Sub read_TEST_MUX()

        Dim regAddr As Byte = meType.GetProperty("REG_TEST_MUX_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_TEST_MUX1 As FieldInfo = meType.GetField("pvt_TEST_MUX1", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX10 As FieldInfo = meType.GetField("pvt_TEST_MUX10", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX11 As FieldInfo = meType.GetField("pvt_TEST_MUX11", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX12 As FieldInfo = meType.GetField("pvt_TEST_MUX12", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX13 As FieldInfo = meType.GetField("pvt_TEST_MUX13", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX14 As FieldInfo = meType.GetField("pvt_TEST_MUX14", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX15 As FieldInfo = meType.GetField("pvt_TEST_MUX15", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX16 As FieldInfo = meType.GetField("pvt_TEST_MUX16", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX2 As FieldInfo = meType.GetField("pvt_TEST_MUX2", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX3 As FieldInfo = meType.GetField("pvt_TEST_MUX3", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX4 As FieldInfo = meType.GetField("pvt_TEST_MUX4", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX5 As FieldInfo = meType.GetField("pvt_TEST_MUX5", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX6 As FieldInfo = meType.GetField("pvt_TEST_MUX6", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX7 As FieldInfo = meType.GetField("pvt_TEST_MUX7", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX8 As FieldInfo = meType.GetField("pvt_TEST_MUX8", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_TEST_MUX9 As FieldInfo = meType.GetField("pvt_TEST_MUX9", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        ' TEST_MUXn is bit n-1. For example, TEST_MUX16 is bit 15, taken with mask 0x8000.
        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: TEST_MUX1
        pvt_TEST_MUX1.SetValue(Me, CUShort((rd_reg And &H1) >> 0)) 'Mask and shift value

        'Field: TEST_MUX10
        pvt_TEST_MUX10.SetValue(Me, CUShort((rd_reg And &H200) >> 9)) 'Mask and shift value

        'Field: TEST_MUX11
        pvt_TEST_MUX11.SetValue(Me, CUShort((rd_reg And &H400) >> 10)) 'Mask and shift value

        'Field: TEST_MUX12
        pvt_TEST_MUX12.SetValue(Me, CUShort((rd_reg And &H800) >> 11)) 'Mask and shift value

        'Field: TEST_MUX13
        pvt_TEST_MUX13.SetValue(Me, CUShort((rd_reg And &H1000) >> 12)) 'Mask and shift value

        'Field: TEST_MUX14
        pvt_TEST_MUX14.SetValue(Me, CUShort((rd_reg And &H2000) >> 13)) 'Mask and shift value

        'Field: TEST_MUX15
        pvt_TEST_MUX15.SetValue(Me, CUShort((rd_reg And &H4000) >> 14)) 'Mask and shift value

        'Field: TEST_MUX16
        pvt_TEST_MUX16.SetValue(Me, CUShort((rd_reg And &H8000) >> 15)) 'Mask and shift value

        'Field: TEST_MUX2
        pvt_TEST_MUX2.SetValue(Me, CUShort((rd_reg And &H2) >> 1)) 'Mask and shift value

        'Field: TEST_MUX3
        pvt_TEST_MUX3.SetValue(Me, CUShort((rd_reg And &H4) >> 2)) 'Mask and shift value

        'Field: TEST_MUX4
        pvt_TEST_MUX4.SetValue(Me, CUShort((rd_reg And &H8) >> 3)) 'Mask and shift value

        'Field: TEST_MUX5
        pvt_TEST_MUX5.SetValue(Me, CUShort((rd_reg And &H10) >> 4)) 'Mask and shift value

        'Field: TEST_MUX6
        pvt_TEST_MUX6.SetValue(Me, CUShort((rd_reg And &H20) >> 5)) 'Mask and shift value

        'Field: TEST_MUX7
        pvt_TEST_MUX7.SetValue(Me, CUShort((rd_reg And &H40) >> 6)) 'Mask and shift value

        'Field: TEST_MUX8
        pvt_TEST_MUX8.SetValue(Me, CUShort((rd_reg And &H80) >> 7)) 'Mask and shift value

        'Field: TEST_MUX9
        pvt_TEST_MUX9.SetValue(Me, CUShort((rd_reg And &H100) >> 8)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read a specific Digital Thermometer Test Multiplexer Data register and update only that register's properties
    ''' </summary>
    ''' <param name="channel"></param>
    Public Sub read_TMUX_DATA(ByRef channel As Byte)

        ' Same lookup rule as read_PDET_CTRL: channel must match existing REG_TMUX_DATA_<n>_ADDR
        ' and pvt_*_TMUX_<n> members. The bit layout matches TEMP_DATA.
        Dim regAddr As Byte = meType.GetProperty(String.Format("REG_TMUX_DATA_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me)

        Dim pvt_ADC_DONE_TMUX_ch As FieldInfo = meType.GetField(String.Format("pvt_ADC_DONE_TMUX_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_DATA_TMUX_ch As FieldInfo = meType.GetField(String.Format("pvt_DATA_TMUX_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim pvt_RSV_TMUX_ch As FieldInfo = meType.GetField(String.Format("pvt_RSV_TMUX_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        Dim rd_reg As UInteger = ReadRegister(regAddr)

        'Field: ADC_DONE_TMUX
        pvt_ADC_DONE_TMUX_ch.SetValue(Me, CUShort((rd_reg And &H400) >> 10)) 'Mask and shift value

        'Field: DATA_TMUX
        pvt_DATA_TMUX_ch.SetValue(Me, CUShort((rd_reg And &H3FF) >> 0)) 'Mask and shift value

        'Field: RSV_TMUX
        pvt_RSV_TMUX_ch.SetValue(Me, CUShort((rd_reg And &HF800) >> 11)) 'Mask and shift value

    End Sub


    ''' <summary>
    ''' Read a Microsoft XML settings file from disk
    ''' </summary>
    ''' <param name="fileName"></param>
    Public Sub loadSettingsFile(ByVal fileName As String)
        ' No error leaves this method. Every failure is shown in a message box, so callers cannot
        ' tell whether loading succeeded.
        Try

            'Open the xml file
            Dim FilterDoc As New XmlDocument
            FilterDoc.Load(fileName)

            ' Every BEAMFORMER_SETTINGS element in the document is processed, wherever it appears.
            Dim leNodes As XmlNodeList = FilterDoc.GetElementsByTagName("BEAMFORMER_SETTINGS")
            If (leNodes.Count = 0) Then
                MessageBox.Show("No root element with the name 'BEAMFORMER_SETTINGS'. ", "File Import Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            'Parse the xml file
            For Each xmlnode As XmlNode In leNodes
                ' All child nodes are visited, so an XML comment here arrives as "#COMMENT" and is
                ' reported as unrecognized.
                For Each childNode As XmlNode In xmlnode

                    ' Tag names are upper-cased and trimmed before the lookup.
                    Dim XMLTagName As String = childNode.Name.ToUpper.Trim

                    If (classVariableExists(XMLTagName)) Then

                        ' A value that is not a number from 0 to 65535 throws and jumps to the
                        ' Catch. Settings already applied stay applied, and the remaining tags are
                        ' skipped.
                        Dim tagValue As UShort = UShort.Parse(childNode.InnerText)
                        setClassVariableValue(XMLTagName, tagValue)

                    Else
                        ' Unknown tags produce one message box each, but loading continues.
                        Dim msg As String = "The XML Tag """ + childNode.Name + """ is not recognized." + vbCrLf +
                        "This tag will be ignored."
                        MessageBox.Show(msg, "XML File element error", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If

                Next

            Next

            'Catch any errors and report them
        Catch ex As Exception
            MessageBox.Show("Error in parsing the xml file" + vbCrLf + fileName + vbCrLf + ex.Message, "Error loading XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Write a Microsoft XML settings file to disk
    ''' </summary>
    ''' <param name="fileName"></param>
    Public Sub saveSettingsFile(ByVal fileName As String)
        Dim xmlWriterSettings As XmlWriterSettings

        Try
            xmlWriterSettings = New XmlWriterSettings()
            xmlWriterSettings.Indent = True

            ' The Using block disposes the writer on both success and error. A failure partway
            ' through can leave a partial file on disk.
            Using xmlWriter As XmlWriter = XmlWriter.Create(fileName, xmlWriterSettings)

                xmlWriter.WriteStartDocument()

                'Beamformer Settings
                xmlWriter.WriteStartElement("BEAMFORMER_SETTINGS")

                ' settingsFileFields must be set before saving. If it is Nothing, the loop throws
                ' and the Catch below reports it.
                For Each setting As String In settingsFileFields

                    If classVariableExists(setting) Then
                        Dim value As UShort = getClassVariableValue(setting)

                        xmlWriter.WriteElementString(setting, value.ToString)
                    End If
                Next

                xmlWriter.WriteEndElement()
                'End Beamformer settings

                xmlWriter.WriteEndDocument()

            End Using

        Catch ex As Exception
            MessageBox.Show("Error in creating the xml file" + vbCrLf + fileName + vbCrLf + ex.Message, "Error creating XML file", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#Region "Command helpers"


    ''' <summary>
    ''' Write a value to a register at a specific address
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="value"></param>
    ''' <param name="rfLoad"></param>
    ''' <param name="spiMode"></param>
    Public Sub WriteRegister(ByVal registerAddress As UInteger, ByVal value As UInteger, Optional rfLoad As F65XX_RF_LOAD = F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, Optional spiMode As F65XX_SPI_MODE = F65XX_SPI_MODE.LOCAL_REG_WRITE)

        ' When the interface is closed, nothing is sent and no event is raised.
        If Not IoInterface.IsOpen Then Return

        'Setup the buffer with the packet to send
        Dim writeBuff(4) As Byte
        Dim readbackVal As UInteger


        ' Header byte: spiMode goes in bits 7-5 and rfLoad in bits 4-3. For example, spiMode 2 and
        ' rfLoad 1 give 0x48.
        writeBuff(0) = ((spiMode And &H7) << 5) Or ((rfLoad And &H3) << 3)
        ' Chip and register addresses are both limited to 7 bits.
        writeBuff(1) = chipAddress And &H7F
        writeBuff(2) = registerAddress And &H7F
        ' Only the low 16 bits of value are sent, high byte first. Callers pass values up to
        ' 0xFFFF.
        writeBuff(3) = (value And &HFF00) >> 8
        writeBuff(4) = value And &HFF

        Dim i As Integer = 0
        Dim wasError As Boolean = False

        ' Up to five write attempts. Each attempt reads back once, then reads a second time before
        ' rewriting.
        For i = 1 To 5
            wasError = False

            ' The clock is switched only when the write clock differs from the current one. A
            ' readback switches to the read clock, so this is checked before each write.
            If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
                ClockFrequencyMHz = pvt_writeClockFrequencyMHz
            End If

            'Write the SPI sequence
            IoInterface.WriteSpiBytes(writeBuff, writeBuff.Length, chipSelect, True, 49)
            ' Without readback, a single write is sent and treated as successful.
            If (Not READBACK_EVERY_WRITE) Then
                Exit For
            End If

            'Read back the value written, if set to read back
            readbackVal = ReadRegister(registerAddress)
            If (value = readbackVal) Then
                Exit For
            End If


            ' A second read separates a misread from a failed write before the packet is sent
            ' again.
            readbackVal = ReadRegister(registerAddress)

            If (value <> readbackVal) Then
                wasError = True
            Else
                wasError = False
                Exit For
            End If
        Next
        If (READBACK_EVERY_WRITE = True And i > 0) Then

            If (wasError = True) Then
                RaiseEvent RegisterWriteError(Me, registerAddress)
                ' The message reports the last value read back.
                Dim message As String = String.Format("F65xxB.vb:  Readback error on register address 0x{0:X2}.  Wrote 0x{1:X3} Read 0x{2:X3}.", registerAddress, value, readbackVal)
                Throw New Exception(message)

            End If
        End If

        'The command was sent successfully!
        RaiseEvent RegisterWritten(Me, registerAddress, value)

    End Sub

    ''' <summary>
    ''' Read a register value from the device
    ''' </summary>
    ''' <param name="registerAddress">Address of the register to read from</param>
    ''' <returns>Value of the register</returns>
    Public Function ReadRegister(ByVal registerAddress As UInteger) As UInteger

        ' When the interface is closed, 0 is returned, so the read_ methods then store zero in
        ' every field.
        If Not IoInterface.IsOpen Then Return 0

        Dim writeBuff(4) As Byte         '40 bit packet
        Dim readVal As UInteger


        ' A read sends the same 5-byte frame as a write. The two data bytes are zero, and the
        ' reply arrives in the last two bytes.
        writeBuff(0) = 0 'LOCAL_REG_READ
        writeBuff(1) = chipAddress And &H7F
        writeBuff(2) = registerAddress And &H7F
        writeBuff(3) = 0
        writeBuff(4) = 0

        ' The clock is switched to the read clock only when it differs from the current one.
        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim readBuff() As Byte = Nothing
        Dim readSuccessful As Boolean = False

        For i = 1 To 5

            readSuccessful = False
            'Write the SPI sequence
            readBuff = IoInterface.WriteSpiBytesWithReadback(writeBuff, writeBuff.Length, chipSelect, FtdiMpsseSpi.SpiReadMode.FOUR_WIRE, FtdiMpsseSpi.SpiReadBufferBit.AC0, 1, FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

            ' The loop ends at the first reply whose three leading bytes are each 0x00 or 0xFF,
            ' leaving readSuccessful False. Any other reply sets it True, waits 20 ms and sends
            ' again, up to five times.
            If (readBuff(0) = &H0 Or readBuff(0) = &HFF) And (readBuff(1) = &H0 Or readBuff(1) = &HFF) And (readBuff(2) = &H0 Or readBuff(2) = &HFF) Then
                readSuccessful = False
                Exit For
            Else
                readSuccessful = True
                Thread.Sleep(20)
            End If

        Next

        ' An exception is thrown only when the fifth reply still has some other value in its
        ' leading bytes.
        If readSuccessful Then
            RaiseEvent RegisterReadError(Me, registerAddress)
            Throw New Exception("Unable to read from the F65xxB")
        End If

        ' The register value is taken from reply bytes 3 and 4, high byte first. For example, 0x12
        ' and 0x34 give 0x1234.
        readVal = (CUInt(readBuff(3)) << 8) Or (CUInt(readBuff(4)))

        RaiseEvent RegisterRead(Me, registerAddress, readVal)

        Return readVal
    End Function

    ''' <summary>
    ''' Read a sequence of incremental registers from the device
    ''' </summary>
    ''' <param name="registerAddress"></param>
    ''' <param name="registerReadCount"></param>
    ''' <returns></returns>
    Public Function ReadRegister(ByVal registerAddress As UInteger, ByVal registerReadCount As UInteger) As UInteger()
        ' Returns one value per register. When the interface is closed, the array is returned with
        ' all zeros.
        Dim result(registerReadCount - 1) As UInteger

        If Not IoInterface.IsOpen Then Return result

        'First 3 bytes contain address, then 16 bits per register
        Dim writeBuff(3 + 2 * registerReadCount - 1) As Byte   '24 + (16 * N) bit packet

        ' The frame is 3 command bytes followed by 2 zero bytes per register. For example, 4
        ' registers need 11 bytes.
        writeBuff(0) = 0 'LOCAL_REG_READ
        writeBuff(1) = chipAddress And &H7F
        writeBuff(2) = registerAddress And &H7F

        If pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz Then
            ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If

        Dim readBuff() As Byte = Nothing
        Dim readSuccessful As Boolean = False

        ' Same reply test as the single read, but with only two attempts.
        For i = 1 To 2

            readSuccessful = False
            'Write the SPI sequence
            readBuff = IoInterface.WriteSpiBytesWithReadback(writeBuff, writeBuff.Length, chipSelect, FtdiMpsseSpi.SpiReadMode.FOUR_WIRE, FtdiMpsseSpi.SpiReadBufferBit.AC0, 1, FtdiMpsseSpi.SpiActiveReadBufferState.READ_ACTIVE_HIGH)

            If (readBuff(0) = &H0 Or readBuff(0) = &HFF) And (readBuff(1) = &H0 Or readBuff(1) = &HFF) And (readBuff(2) = &H0 Or readBuff(2) = &HFF) Then
                readSuccessful = False
                Exit For
            Else
                readSuccessful = True
                Thread.Sleep(20)
            End If

        Next

        If readSuccessful Then
            RaiseEvent RegisterReadError(Me, registerAddress)
            Throw New Exception("Unable to read from the F65xxB")
        End If


        'Extract the register values
        Dim resultIndex As Integer = -1

        ' Each byte pair after the three command bytes is one register, high byte first. Pair k
        ' belongs to registerAddress + k.
        For index = 3 To readBuff.Length - 1 Step 2
            resultIndex += 1
            result(resultIndex) = (CUInt(readBuff(index)) << 8) Or (CUInt(readBuff(index + 1)))

            ' One RegisterRead event is raised per register, with its computed address.
            RaiseEvent RegisterRead(Me, registerAddress + resultIndex, result(resultIndex))

        Next


        Return result
    End Function

    ''' <summary>
    ''' Write a LUT entry using the local chip select
    ''' </summary>
    ''' <param name="lutAddress"></param>
    ''' <param name="lutChannel"></param>
    ''' <param name="phaseValue"></param>
    ''' <param name="driverSetMsb"></param>
    ''' <param name="gainValue"></param>
    ''' <param name="chPwd"></param>
    ''' <param name="chipAddress"></param>
    Public Sub WriteLutLocal(ByVal lutAddress As Byte, ByVal lutChannel As Byte, ByVal phaseValue As Byte, ByVal driverSetMsb As Byte, ByVal gainValue As Byte, ByVal chPwd As Byte, ByVal chipAddress As Byte)

        ' When the interface is closed, nothing is written.
        If Not IoInterface.IsOpen Then Return

        'Setup the buffer with the packet to send (4 payload bytes + 1 r/w byte)
        Dim writeBuff(4) As Byte

        ' Command byte: top two bits set, with lutChannel (4 bits) in bits 4-1. For example,
        ' channel 5 gives 0xCA. Channels above 15 wrap.
        writeBuff(0) = CByte(&HC0 Or ((lutChannel And &HF) << 1))
        ' The chipAddress parameter is used here, not the instance's chip address.
        writeBuff(1) = chipAddress And &H7F
        writeBuff(2) = lutAddress And &H7F
        ' Phase goes in bits 7-2 and driverSetMsb in bits 1-0. For example, phase 42 and msb 1
        ' give 0xA9.
        writeBuff(3) = CByte(((phaseValue And &H3F) << 2)) Or (driverSetMsb And &H3)
        ' And binds tighter than Or, so this is gain in bits 7-1 and chPwd in bit 0. For example,
        ' gain 100 and chPwd 1 give 0xC9.
        writeBuff(4) = CByte((gainValue And &H7F) << 1) Or chPwd And &H1

        Dim wasError As Boolean = False

        For i = 1 To 5
            wasError = False

            ' A readback switches to the read clock, so the write clock is set before each write.
            If pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz Then
                ClockFrequencyMHz = pvt_writeClockFrequencyMHz
            End If

            'Write the SPI sequence
            IoInterface.WriteSpiBytes(writeBuff, writeBuff.Length, chipSelect, True, 49)
            ' Without readback, a single write is sent.
            If (Not READBACK_EVERY_WRITE) Then
                Exit For
            End If

            'Read back the value written, if set to read back
            Dim lutEntry As LutEntry = ReadLocalLut_Struct(lutAddress, lutChannel, chipAddress)
            ' The loop exits when phase, driverSetMsb, gain and chPwd all read back as written.
            If Not (Not lutEntry.phaseValue = phaseValue Or Not lutEntry.driverSetMsb = driverSetMsb Or Not lutEntry.gainValue = gainValue Or Not lutEntry.chPwd = chPwd) Then
                Exit For
            End If


            ' A mismatch is read once more before the entry is written again.
            lutEntry = ReadLocalLut_Struct(lutAddress, lutChannel, chipAddress)

            If Not lutEntry.phaseValue = phaseValue Or Not lutEntry.driverSetMsb = driverSetMsb Or Not lutEntry.gainValue = gainValue Or Not lutEntry.chPwd = chPwd Then
                wasError = True
            Else
                wasError = False
                ' When the second readback matches, the method returns straight from inside the
                ' loop.
                Exit Sub
            End If
        Next

        If (wasError = True) Then
            Throw New Exception(String.Format("F65xxB.vb:  Readback error on LUT address 0x{0:X2} channel {1}.", lutAddress, lutChannel))
        End If


    End Sub


#End Region


End Class

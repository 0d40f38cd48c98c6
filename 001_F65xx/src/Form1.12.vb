Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bias currents retained after basic tab fast beam read.
    ''' </summary>
    Private Structure biasSettings
        ''' <summary>
        ''' This is a value type, so assigning it copies every field and editing a copy leaves the
        ''' retained settings unchanged. Each field is one Byte, limited to 0 to 255, and Dim inside
        ''' a Structure makes it Public.
        ''' </summary>
        Dim chanBias As Byte ' channel controller bias
        Dim paBias As Byte ' PA bias 
        Dim drvBias As Byte 'Driver Bias
        Dim psBias As Byte ' pre-scaler bias
        Dim vga1Bias As Byte ' VGA-1 bias
    End Structure

End Class

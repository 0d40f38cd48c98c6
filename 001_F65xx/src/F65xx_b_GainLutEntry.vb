''' <summary>
''' Contains fields and properties for a gain mapping lookup table entry with 7 bits of precision Rev B.
''' </summary>
Public Class f65xx_b_gainLutEntry

    ''' <summary>
    ''' The micro-controller register value for gain
    ''' </summary>
    Public Property VGA_SET As UInt16

    ''' <summary>
    ''' The micro-controller register value for driver MSB
    ''' </summary>
    Public Property DR_SET_MSB As UInt16

    ''' <summary>
    ''' Constructor which intitializes the lookup table entry values
    ''' </summary>
    '''<param name="vgaValue">The VGA setting to assign to the lookup table entry, as a reference.</param>
    ''' <param name="driverMsbValue">The DRV MSB setting to assign to the lookup table entry, as a reference.</param>
    Public Sub New(ByRef vgaValue As UInt16, ByRef driverMsbValue As UInt16)
        ' The parameters are ByRef but only read. UInt16 is a value type, so the entry keeps its
        ' own copies, and later changes to the caller's variables do not reach it.
        VGA_SET = vgaValue
        DR_SET_MSB = driverMsbValue
    End Sub


    ''' <summary>
    ''' Creates an instance of the class with no initial values.
    ''' </summary>
    Public Sub New()

    End Sub

End Class

Public Module DefineGlobals
    'Initialize redtext, greentext, bluetext, redbg, greenbg, and bluebg 
    Public redtext As Integer = 0
    Public greentext As Integer = 0
    Public bluetext As Integer = 0
    ''' <summary>
    ''' Background starts white, with each channel at 255, the top of the range.
    ''' </summary>
    Public redbg As Integer = 255
    Public greenbg As Integer = 255
    Public bluebg As Integer = 255

    'Initialize incrementtext and incrementbg
    Public incrementtext As Integer = 10
    Public incrementbg As Integer = 10

End Module

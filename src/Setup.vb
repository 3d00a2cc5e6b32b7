''' <summary>
''' The settings that SetupDialogForm writes, for the driver to read. Nothing stores them between
''' runs: the dialog's Load handler sets the defaults while no port is stored.
''' </summary>
Public Module Setup
    Public port_Addr As Integer
    Public maxInc As Integer
    Public maximumStep As Integer
    Public step_Size As Double
    Public maxPos As Integer
    Public stepSleep As Integer
    Public backlash As Boolean
    Public backlashVal As Integer
End Module

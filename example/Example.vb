''' <summary>
''' Does the part of the driver program that opens the setup dialog, then prints what it set.
''' </summary>
Module Example
    <STAThread()> _
    Sub Main()
        ' Disposed before exit: Mono can crash in the finalizer of a form left undisposed.
        Using dialog As New SetupDialogForm
            Console.WriteLine("DialogResult: " & dialog.ShowDialog().ToString())
        End Using
        Console.WriteLine("port_Addr: " & Setup.port_Addr)
        Console.WriteLine("maxInc: " & Setup.maxInc)
        Console.WriteLine("maximumStep: " & Setup.maximumStep)
        Console.WriteLine("step_Size: " & Setup.step_Size)
        Console.WriteLine("maxPos: " & Setup.maxPos)
        Console.WriteLine("stepSleep: " & Setup.stepSleep)
        Console.WriteLine("backlash: " & Setup.backlash)
        Console.WriteLine("backlashVal: " & Setup.backlashVal)
    End Sub
End Module

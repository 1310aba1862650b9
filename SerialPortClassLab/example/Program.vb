Imports SerialPortClassLab

' Opens the sensor hub and prints line A and line B temperature and humidity of positions 1 to 8.
Module Program
    Sub Main()
        Console.WriteLine("Port: " & SPFunctionBase.OpenSP())
        For position As Byte = 1 To 8
            Dim values As Double() = SPFunctionBase.readTEMPAndHUM(position)
            Console.WriteLine("{0}: A {1:0.00} C {2:0.0} %  B {3:0.00} C {4:0.0} %", position, values(0), values(2), values(1), values(3))
        Next
    End Sub
End Module

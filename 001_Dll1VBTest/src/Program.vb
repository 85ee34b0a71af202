' Runs the native routines in a fixed order: CPULoad generates data, GPUCompute computes on it,
' and then CPUTest checks the result, where zero means success.
Imports System

Module Program
    Sub Main(args As String())
        Console.WriteLine("Open Task Manager and check if CPU or GPU are busy. First CPU should be busy and then GPU.")
        Console.WriteLine("Generating data by CPU (this can take up to 2 minutes on an i7. Reduce MAX_TEST to speed this up, but when executing on the GPU it will be too fast)...")
        CPULoad()
        Console.WriteLine("Computing in GPU/CPU. If at the end beeps, is that calculation were ok...")
        GPUCompute()
        ' Any nonzero return from CPUTest prints FAILED without a beep.
        If CPUTest() = 0 Then
            Console.WriteLine("PASSED")
            Console.Beep()
        Else
            Console.WriteLine("FAILED")
        End If
    End Sub
End Module

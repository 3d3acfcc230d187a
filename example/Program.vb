' The host's part: the arguments' kernel object, as the property grid sees it.
Module Program
    Sub Main(ByVal args As String())
        Dim p As New LMFlv.VideoPropertyClass(New LMHypKernelWrp10.CLMObject With {.ToolTip = args(0), .RollOver = args(1), .Event_Action = args(2)}, New LMFlv.OBJFlv)
        Console.WriteLine(ComponentModel.TypeDescriptor.GetProperties(p, {ComponentModel.BrowsableAttribute.Yes}).Count)
        Console.WriteLine(p.ToolTip & vbLf & p.RollOver & vbLf & p.Event_Action)
    End Sub
End Module

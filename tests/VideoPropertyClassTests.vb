Public Class VideoPropertyClassTests
    <Fact> Sub HidesBasePropertiesFromGrid()
        Dim p As New LMFlv.VideoPropertyClass(New LMHypKernelWrp10.CLMObject With {.ToolTip = "Intro"}, New LMFlv.OBJFlv)
        Assert.Empty(ComponentModel.TypeDescriptor.GetProperties(p, {ComponentModel.BrowsableAttribute.Yes}))
        Assert.Equal("Intro", p.ToolTip)
    End Sub
End Class

''' <summary>
''' Checks that a VideoPropertyClass built from a kernel object exposes no browsable properties to a
''' grid, yet still returns the object's ToolTip.
''' </summary>
Public Class VideoPropertyClassTests
    <Fact> Sub HidesBasePropertiesFromGridAndReadsStrings()
        Dim p As New LMFlv.VideoPropertyClass(New LMHypKernelWrp10.CLMObject With {.ToolTip = "Intro"}, New LMFlv.OBJFlv)
        ' Filtering on BrowsableAttribute.Yes counts only the properties a property grid would
        ' show, so an empty result means all of them are hidden.
        Assert.Empty(ComponentModel.TypeDescriptor.GetProperties(p, {ComponentModel.BrowsableAttribute.Yes}))
        Assert.Equal("Intro", p.ToolTip)
        ' The test expects a key with no resource to give null rather than throw.
        Assert.Null(p.m_ResMan.GetString("x"))
    End Sub
End Class

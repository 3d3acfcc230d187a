''' <summary>
''' Adds no members to CLMManageObject, giving it a distinct type that VideoPropertyClass is
''' constructed with.
''' </summary>
Public Class OBJFlv
    Inherits LMHypKernelWrp10.KernelManageObject.CLMManageObject
End Class

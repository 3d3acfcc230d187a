' Stand-in for the web creator's kernel libraries LMHypKernelWrp10 and LMWebCreatorKernelRes10.
Public Class CLink
End Class
Public Class CLMObject
    Public Link As CLink, ToolTip, RollOver, Event_Action As String
End Class
Public Class KernelManageObject
    Public Class CLMManageObject
    End Class
End Class
Namespace Global.LMWebCreatorKernelRes10
    Public Class ClassBasePropertiesObject
        Public ReadOnly Property Link As LMHypKernelWrp10.CLink
        Public ReadOnly Property ToolTip As String
        Public ReadOnly Property RollOver As String
        Public ReadOnly Property Event_Action As String
        Public Sub SetObjectBase(ByVal objet As LMHypKernelWrp10.CLMObject)
            _Link = objet.Link
            _ToolTip = objet.ToolTip
            _RollOver = objet.RollOver
            _Event_Action = objet.Event_Action
        End Sub
    End Class
End Namespace

' Exposes a video object's properties to a property grid, keeping its manager object as an OBJFlv
' and hiding four inherited properties.
Imports LMWebCreatorKernelRes10
Imports LMHypKernelWrp10
Public Class VideoPropertyClass
    Inherits ClassBasePropertiesObject
    Public m_video As OBJFlv = Nothing
    ''' <summary>
    ''' Me.GetType() is the runtime type, so a subclass in another assembly would look for
    ''' "LMFlv.strings" there.
    ''' </summary>
    Public m_ResMan As Resources.ResourceManager = New Resources.ResourceManager("LMFlv.strings", Me.GetType().Assembly)

    Public Sub New(ByVal objet As CLMObject, ByVal manobjet As KernelManageObject.CLMManageObject)
        SetObjectBase(objet)
        m_video = manobjet
    End Sub

    ''' <summary>
    ''' Each hidden property returns the base value unchanged; Browsable(False) only keeps it out of
    ''' the grid.
    ''' </summary>
    <ComponentModel.Browsable(False)> _
    Public Overloads ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link()
        End Get
    End Property

    <ComponentModel.Browsable(False)> _
    Public Overloads ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip()
        End Get
    End Property

    <ComponentModel.Browsable(False)> _
    Public Overloads ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver()
        End Get
    End Property

    <ComponentModel.Browsable(False)> _
    Public Overloads ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action()
        End Get
    End Property

End Class

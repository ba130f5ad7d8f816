' Stand-in for the add-in framework's button base class: the members the add-in overrides and sets,
' and the hooks through which the stand-in host refreshes and clicks it.
Namespace ESRI.ArcGIS.Desktop.AddIns

    Public MustInherit Class Button

        Public Property Enabled As Boolean = True

        Protected Overridable Sub OnClick()
        End Sub

        Protected Overridable Sub OnUpdate()
        End Sub

        Friend Sub Update()
            OnUpdate()
        End Sub

        Friend Sub Click()
            If Enabled Then OnClick()
        End Sub

    End Class

End Namespace

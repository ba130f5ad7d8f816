' An ArcScene button that shows Form1 when clicked, and is enabled only while the ArcScene
' application exists.
Imports ESRI.ArcGIS.Desktop.AddIns
Imports ESRI.ArcGIS.Framework

Public Class MultipatchSolarRadiation
	Inherits ESRI.ArcGIS.Desktop.AddIns.Button
	Public Sub New()
	End Sub

	Protected Overrides Sub OnClick()
		Form1.Show
		' Clears the active scene tool once the form is shown.
		My.ArcScene.Application.CurrentTool = Nothing
	End Sub
	Protected Overrides Sub OnUpdate()
		Enabled = My.ArcScene.Application IsNot Nothing
	End Sub

End Class

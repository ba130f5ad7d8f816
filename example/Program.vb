' Does the host's part, as ArcScene would, since ArcScene can't run here: loads the button class that
' the add-in's manifest names, refreshes it, hands in an application, and clicks it.
Module Program

    Sub Main()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim ns As XNamespace = "http://schemas.esri.com/Desktop/AddIns"
        Dim addIn As XElement = XDocument.Load(Path.Combine(folder, "Config.esriaddinx")).Root.Element(ns + "AddIn")
        Dim library As Reflection.Assembly = Reflection.Assembly.LoadFrom(Path.Combine(folder, addIn.Attribute("library").Value))
        Dim className As String = addIn.Attribute("namespace").Value & "." & addIn.Descendants(ns + "Button").First().Attribute("class").Value
        Dim button As Button = CType(Activator.CreateInstance(library.GetType(className, True)), Button)

        ArcSceneHost.Refresh(button)
        Console.WriteLine("No application yet: the button is " & If(button.Enabled, "enabled", "disabled"))

        ArcSceneHost.Application = New SceneApplication With {.CurrentTool = "Navigate"}
        ArcSceneHost.Refresh(button)
        Console.WriteLine("Application handed in: the button is " & If(button.Enabled, "enabled", "disabled"))

        ArcSceneHost.Click(button)
        Dim dialog As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms(0)
        Console.WriteLine("Clicked: '" & dialog.Text & "' shows; current tool: " & If(ArcSceneHost.Application.CurrentTool, "(cleared)").ToString())

        System.Windows.Forms.Application.Run(dialog)
    End Sub

End Module

Imports System.Windows.Forms
Imports ResourceLoading

' The controls are created here; their texts, places, sizes and items, and the form's title
' and size, come from MainForm.resx through load_resources.
Public Class MainForm
    Inherits Form

    Friend Label1 As New Label With {.Name = "Label1"}
    Friend WithEvents Button1 As New Button
    Friend ComboBox1 As New ComboBox With {.Name = "ComboBox1"}

    Public Sub New()
        ComboBox1.Items.AddRange(New Object() {"", "", ""})
        Controls.AddRange(New Control() {Label1, Button1, ComboBox1})
        ControlResourceLoader.load_resources(Me)
    End Sub

    Public Shared Sub Main()
        Application.Run(New MainForm)
    End Sub
End Class

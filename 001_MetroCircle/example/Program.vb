' Opens a window with one started spinner of each size.
Module Program
    Sub Main()
        Dim window As New Form With {.Text = "MetroCircle", .ClientSize = New Size(400, 80)}
        Dim row As New FlowLayoutPanel With {.Dock = DockStyle.Fill}
        window.Controls.Add(row)
        For Each circle As Object In New Control() {New Circle_16x16(), New Circle_20x20(), New Circle_24x24(), New Circle_32x32(), New Circle_40x40(), New Circle_48x48(), New Circle_64x64()}
            row.Controls.Add(circle)
        Next
        AddHandler window.Shown, Sub() row.Controls.Cast(Of Object)().ToList().ForEach(Sub(c) c.StartCircle())
        Application.Run(window)
    End Sub
End Module

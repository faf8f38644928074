' Example: a window holding one MacTextBox; its title shows what Text_Changed reports.
Module Program

    Sub Main()
        Application.EnableVisualStyles()
        Dim Window As New Form With {.Text = "MacTextBox", .ClientSize = New Size(240, 60)}
        Dim Box As New MacTextBox.MacTextBox With {.Location = New Point(20, 19), .Width = 200}
        AddHandler Box.Text_Changed, Sub(Text) Window.Text = "Text_Changed: " & Text
        Window.Controls.Add(Box)
        Application.Run(Window)
    End Sub

End Module

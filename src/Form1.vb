''' <summary>
''' Fills the list at load with the names of the static non-public String and Bitmap resource
''' properties, found by reflection, then shows whichever name is selected.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each p As PropertyInfo In GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            If p.PropertyType Is GetType(String) OrElse p.PropertyType Is GetType(Bitmap) Then ListBox1.Items.Add(p.Name)
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The same binding flags as at load are needed to find the property again, and Nothing is
        ' the target because the property is static.
        Dim value As Object = GetType(My.Resources.Resources).GetProperty(ListBox1.SelectedItem, BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing, Nothing)
        ' Only String and Bitmap names are listed, so the else branch gets a string.
        If TypeOf value Is Bitmap Then
            PictureBox1.Image = value
            TextBox1.Text = ""
        Else
            TextBox1.Text = value
            PictureBox1.Image = My.Resources.empty
        End If
    End Sub
End Class

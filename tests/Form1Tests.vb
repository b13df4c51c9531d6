''' <summary>
''' Shows a real form so its Load handler fills the list, then drives the list by setting
''' SelectedItem and checks what the text and picture boxes hold.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShownFormListsAllResources()
        Using f As New Form1
            f.Show()
            Assert.Equal(66, f.ListBox1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingATextShowsIt()
        Using f As New Form1
            f.Show()
            f.ListBox1.SelectedItem = "Ruch_po_okręgu"
            Assert.Equal(My.Resources.Ruch_po_okręgu, f.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAPictureShowsItAndEmptiesTheText()
        Using f As New Form1
            f.Show()
            f.ListBox1.SelectedItem = "_11"
            ' Changing the selection a second time runs the change handler again, so the checks
            ' see only the last choice.
            f.ListBox1.SelectedItem = "_1000"
            Assert.IsType(Of Bitmap)(f.PictureBox1.Image)
            Assert.Equal("", f.TextBox1.Text)
        End Using
    End Sub
End Class

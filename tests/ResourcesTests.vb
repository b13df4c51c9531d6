''' <summary>
''' Reads each static non-public resource property by reflection, as the form does, checking that
''' strings are non-empty and bitmap properties return a Bitmap; other property types are skipped.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryStringAndBitmapPropertyGivesItsValue()
        For Each p As PropertyInfo In GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            Dim value As Object = p.GetValue(Nothing, Nothing)
            If p.PropertyType Is GetType(String) Then
                Assert.False(String.IsNullOrEmpty(value), p.Name)
            ElseIf p.PropertyType Is GetType(Bitmap) Then
                Assert.IsType(Of Bitmap)(value)
            End If
        Next
    End Sub
End Class

Imports TalleLix
Imports Xunit

Public Class TalleLixTests
    <Fact>
    Public Sub Start_ShowsTheBefehleText()
        ' Using disposes Form10 even when the assertion fails; Controls("RichTextBox1") searches
        ' only the form's direct children.
        Using befehle As New Form10()
            befehle.Show()
            Assert.Equal("TalleLix - Befehle", befehle.Controls("RichTextBox1").Text)
        End Using
    End Sub
End Class

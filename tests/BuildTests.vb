Public Class BuildTests

    <Fact>
    Public Sub ProgramBuildsWithItsWindow()
        Using form As New Sys.Form1
            Assert.Equal("PCI2312_DIO", form.Text)
        End Using
    End Sub

End Class

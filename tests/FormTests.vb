''' <summary>
''' Each test creates the real form, shows it so that its Load handler runs, and works its
''' controls by name as a user would.
''' </summary>
Public Class FormTests

    Private Shared Function Start() As Global.ValdeLix.ValdeLix
        Dim form As New Global.ValdeLix.ValdeLix()
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub StartsAsSmallCarWithNoReduction()
        Using form = Start()
            Assert.Equal("IXDEZO Lumped Parameter Model MTE Version 3.10  %", form.Text)
            Assert.True(Find(Of RadioButton)(form, "SmallCar").Checked)
            Assert.Equal("Carbon Dioxide Reduction = 0%", Find(Of TextBox)(form, "CO2Reduction").Text)
        End Using
    End Sub

End Class

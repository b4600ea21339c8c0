''' <summary>
''' Starts the form inside a FormHost and checks that the two data sets' tables have rows, that the
''' member grid shows six rows and that the idol grid is filled.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartFillsTheTablesAndShowsNoError()
        Using h As New FormHost()
            FormHost.Run(Sub()
                             Dim f = h.Form
                             Assert.True(f.IdolDBDataSet.IdolList.Rows.Count > 0)
                             Assert.True(f.IdolDBDataSet.MusicList.Rows.Count > 0)
                             Assert.True(f.PotentialDBDataSet.IdolProfile.Rows.Count > 0)
                             Assert.Equal(6, f.MemberDataGridView.Rows.Count)
                             Assert.True(f.IdolDataGridView.Rows.Count > 0)
                         End Sub)
            ' Dialogs is checked after Run returns, so any message shown during start-up would
            ' make it non-empty.
            Assert.Empty(h.Dialogs)
        End Using
    End Sub

End Class

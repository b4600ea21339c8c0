''' <summary>
''' The data layer under the program: the IdolList table adapter on the made IdolDB.accdb, and
''' the start-up check for the database provider.
''' </summary>
Public Class DataTests

    <Fact>
    Public Sub IdolListAdapterFillsTheTypedTableFromTheFile()
        Using h As New FormHost(show:=False)
            Dim data As New CGCalc.IdolDBDataSet()
            Dim adapter As New CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter()
            ' Fill returns the number of rows it loaded. The database made for the tests holds 21
            ' IdolList rows.
            Assert.Equal(21, adapter.Fill(data.IdolList))
            Dim card = data.IdolList.FindBySearchName("SR[夕焼けダッシュ]橘ことね")
            ' Backup3 holds the idol's reading in kana for this card.
            Assert.Equal({"SR", "[夕焼けダッシュ]", "橘ことね", "たちばなことね", "パッション", "ボーカル", "コンボボーナス"},
                         {card.Rarity, card.NickName, card.IdolName, card.Backup3, card.IdolType, card.SklTgt, card.AblTgt})
            Assert.Equal({3D, 10D, 4380D, 4120D, 4050D, 35D, 48D}, {card.IdolNum, card.AblLv, card.Vo, card.Da, card.Vi, card.Life, card.SklEff})
            ' Dummy1 is DBNull in this row, and the typed row exposes that through IsDummy1Null.
            Assert.True(card.IsDummy1Null)
            ' A second fill replaces the rows rather than adding to them.
            adapter.Fill(data.IdolList)
            Assert.Equal(21, data.IdolList.Count)
        End Using
    End Sub

    <Fact>
    Public Sub IdolListAdapterUpdateDeletesTheRowFromTheFile()
        Using h As New FormHost(show:=False)
            Dim data As New CGCalc.IdolDBDataSet()
            Dim adapter As New CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter()
            adapter.Fill(data.IdolList)
            data.IdolList.FindBySearchName("SSR[紅葉のリズム]赤城かえで").Delete()
            ' Update returns the rows it changed, here the single delete.
            Assert.Equal(1, adapter.Update(data.IdolList))
            Dim fresh As New CGCalc.IdolDBDataSet()
            ' A fresh dataset and adapter read the file again, so this proves the delete reached
            ' the database file and not only the in-memory table.
            Call New CGCalc.IdolDBDataSetTableAdapters.IdolListTableAdapter().Fill(fresh.IdolList)
            Assert.Equal(20, fresh.IdolList.Count)
            Assert.Null(fresh.IdolList.FindBySearchName("SSR[紅葉のリズム]赤城かえで"))
            ' Another card of the same idol remains, so only the row with the deleted SearchName
            ' went.
            Assert.NotNull(fresh.IdolList.FindBySearchName("SR[水しぶきの午後]赤城かえで"))
        End Using
    End Sub

    <Fact>
    Public Sub StartUpCheckFindsTheAccessProviderByItsWholeName()
        FormHost.Run(Sub()
                         Using f As New CGCalc.Form1()
                             ' The check needs the exact provider name. A prefix of it, or the
                             ' older Jet provider, is reported as absent.
                             Assert.True(f.IsExistOleDbProvider("Microsoft.ACE.OLEDB.12.0"))
                             Assert.False(f.IsExistOleDbProvider("Microsoft.ACE.OLEDB"))
                             Assert.False(f.IsExistOleDbProvider("Microsoft.Jet.OLEDB.4.0"))
                         End Using
                     End Sub)
    End Sub

End Class

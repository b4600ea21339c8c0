' Checks whether a named OLE DB provider is registered, and on closing removes four grids from the
' form before running three export routines, showing any exception in a message box.
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function IsExistOleDbProvider(sources_name As String) As Boolean
        ' Returns True at the first enumerator row whose first column equals the name, or False
        ' once rows run out; Using disposes the reader on either return.
        Using dbEnumeratorProviders As OleDbDataReader = System.Data.OleDb.OleDbEnumerator.GetRootEnumerator
            While dbEnumeratorProviders.Read
                If dbEnumeratorProviders.GetString(0) = sources_name Then
                    Return True
                End If
            End While
            Return False
        End Using
    End Function

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Controls.Remove(IdolDataGridView)
            Me.Controls.Remove(MemberDataGridView)
            Me.Controls.Remove(SupportDataGridView)
            Me.Controls.Remove(PotentialDataGridView)
            ' The exports run in order, so one that throws skips those after it.
            ListExport()
            PtListExport()
            SettingExport()
        Catch dbex As System.Data.DBConcurrencyException
            MessageBox.Show("データ更新エラー" & Environment.NewLine & dbex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("終了時エラー" & Environment.NewLine & ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class

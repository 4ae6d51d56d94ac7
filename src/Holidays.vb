''' <summary>
''' Edits the holiday list, row 0 of the Holidays table in TZdb.mdb: 30 dates (h1 to h30), each
''' with its "1/" to "30/" flag, and Alow_access. RelayControls' Done reads the list from Form1's
''' TZ_DataSet.
''' </summary>
Public Class Holidays

    Private Sub Holidays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.HolidaysTableAdapter.Fill(Me.TZ_DataSet.Holidays)
        Catch ex As Exception
            MsgBox("data error while loading")
        End Try
    End Sub

    Private Sub Save_btn_Click(sender As Object, e As EventArgs) Handles Save_btn.Click
        Try
            ValidateActive(Me)
            Me.HolidaysBindingSource.EndEdit()
            Me.HolidaysTableAdapter.Update(Me.TZ_DataSet.Holidays)
            ' Form1's copy is reloaded, so RelayControls applies the saved list.
            Form1.HolidaysTableAdapter.Fill(Form1.TZ_DataSet.Holidays)
            Me.Close()
        Catch ex As Exception
            MsgBox("Error saving data, check your data and save again.")
        End Try
    End Sub

End Class

' Gives a form for browsing, searching and editing database rows through OLE DB, with every result
' held in the single dataset DataSet21. Button1 loads all rows through OleDbDataAdapter1, and
' Button3 writes the dataset's pending changes back through that same adapter. Every other button
' runs a filtered search through Sök. Sök puts the text of the paired box into the first parameter
' of the chosen adapter's select command, empties DataSet21 and refills it. Each load or search
' therefore replaces whatever DataSet21 held before, including edits that Button3 has not yet
' saved.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The adapter behind both the full load and the save, so the rows Button1 fills are the ones
    ''' whose later edits Button3 can send back.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' The one dataset shared by every load and search; it holds only the rows from whichever
    ''' adapter filled it last.
    ''' </summary>
    Friend WithEvents DataSet21 As WindowsApplication25.DataSet2
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Button1 loads, Button3 saves, and every other button from Button2 to Button26 searches
    ''' through the adapter bearing its own number, e.g. Button9 uses OleDbDataAdapter9.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox1 is the search text for Button14, not Button1, because Button1 takes no input.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    ''' <summary>
    ''' The boxes are not numbered like their buttons. TextBox2 to TextBox11 feed Button4 to
    ''' Button13, with the button two higher. TextBox12 to TextBox23 feed Button15 to Button26, with
    ''' the button three higher. TextBox24 feeds Button2.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the adapter for Button2's search, and its select command needs at least one
    ''' parameter, because Sök writes to Parameters(0).
    ''' </summary>
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand13 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand20 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter28 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand28 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand28 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand28 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand28 As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Reloads every row the first adapter selects, replacing whatever a search left in the
    ''' dataset.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Fill adds to the existing tables rather than replacing them. Without this Clear, a
        ' second click would either overwrite matching rows, when a primary key exists, or list
        ' them twice when none does. Clear also drops unsaved edits.
        DataSet21.Clear()
        ' Fill opens the connection if it is closed and closes it again afterwards, so no explicit
        ' open is needed here.
        OleDbDataAdapter1.Fill(DataSet21)
    End Sub

    ''' <summary>
    ''' Saves edits made in the grid's rows back to the database through the first adapter's insert,
    ''' update and delete commands.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only rows whose state is added, modified or deleted are sent, so right after a load or
        ' search nothing is written. The rows sent are those in the table that the adapter's table
        ' mapping resolves to, which may hold another adapter's search results.
        OleDbDataAdapter1.Update(DataSet21)
    End Sub

    ''' <summary>
    ''' Shows the rows whose field matches the text in that field's box, with % and _ as LIKE's
    ''' wildcards.
    ''' </summary>
    Private Sub Sök(ByVal Adapter As System.Data.OleDb.OleDbDataAdapter, ByVal Fält As System.Windows.Forms.TextBox)
        ' The value is set by position, so each adapter passed in must have its filter as the
        ' first parameter of its select command. An adapter whose select command has no parameters
        ' throws here, before the dataset is cleared. The box's text is passed exactly as typed,
        ' with no trimming.
        Adapter.SelectCommand.Parameters(0).Value = Fält.Text
        ' Clearing before filling keeps the previous search's rows from mixing with the new ones.
        ' Any edits not yet saved with Button3 are lost at this point.
        DataSet21.Clear()
        ' An empty result still leaves the dataset cleared, so a search that matches nothing shows
        ' no rows rather than the old ones.
        Adapter.Fill(DataSet21)
    End Sub

    ''' <summary>
    ''' Button2 is the one search button that reads the last box, TextBox24, instead of following
    ''' the numbering of the others.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Sök(OleDbDataAdapter2, TextBox24)
    End Sub

    ''' <summary>
    ''' From Button4 to Button13, each button reads the box numbered two lower, so Button4 takes
    ''' TextBox2 and Button13 takes TextBox11.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Sök(OleDbDataAdapter4, TextBox2)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Sök(OleDbDataAdapter5, TextBox3)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Sök(OleDbDataAdapter6, TextBox4)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Sök(OleDbDataAdapter7, TextBox5)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Sök(OleDbDataAdapter8, TextBox6)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Sök(OleDbDataAdapter9, TextBox7)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Sök(OleDbDataAdapter10, TextBox8)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Sök(OleDbDataAdapter11, TextBox9)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Sök(OleDbDataAdapter12, TextBox10)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Sök(OleDbDataAdapter13, TextBox11)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Button14 takes TextBox1, which shifts the boxes after it. From here on, each button
        ' reads the box three lower.
        Sök(OleDbDataAdapter14, TextBox1)
    End Sub

    ''' <summary>
    ''' Button15 reads TextBox12, the first box after the shift.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Sök(OleDbDataAdapter15, TextBox12)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Sök(OleDbDataAdapter16, TextBox13)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Sök(OleDbDataAdapter17, TextBox14)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Sök(OleDbDataAdapter18, TextBox15)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Sök(OleDbDataAdapter19, TextBox16)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Sök(OleDbDataAdapter20, TextBox17)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Sök(OleDbDataAdapter21, TextBox18)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Sök(OleDbDataAdapter22, TextBox19)
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Sök(OleDbDataAdapter23, TextBox20)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Sök(OleDbDataAdapter24, TextBox21)
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Sök(OleDbDataAdapter25, TextBox22)
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        ' This is the last search button. Following the rule above, Button26 reads TextBox23 and
        ' passes OleDbDataAdapter26.
        Sök(OleDbDataAdapter26, TextBox23)
    End Sub
End Class

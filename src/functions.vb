' Fills autocomplete suggestion lists from tables of the Access database found at the application
' folder plus Variabalss.Bank, with one sub per table. Each sub opens its own Jet OLE DB
' connection and reads every row of its table into a DataTable. When rows came back, it replaces
' the caller's collection with the text of each row's second column.
Imports System.Data.OleDb
''' <summary>
''' Suggestion lists shared by frmSabtE and frmTanzimat.
''' </summary>
Module functions
    ''' <summary>
    ''' Colours come from NovColor, and the caller's collection is changed in place rather than
    ''' returned.
    ''' </summary>
    Public Sub addItemsColor(ByVal Strings As AutoCompleteStringCollection)
            Dim myConnection As OleDb.OleDbConnection = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" + System.Windows.Forms.Application.StartupPath + Variabalss.Bank)
        Dim myCommand As OleDbCommand = New OleDbCommand()
        Dim table As New DataTable
        myConnection.Open()
        myCommand.Connection = myConnection
        myCommand.CommandText = "SELECT * From NovColor"
        table.Load(myCommand.ExecuteReader)
        ' An empty table leaves the existing suggestions as they were instead of clearing them.
        If (table.Rows.Count > 0) Then
            Strings.Clear()
            For i As Integer = 0 To (table.Rows.Count - 1)
                ' Item(1) is the second column, so rows (1, "Red") and (2, "Blue") give the
                ' suggestions Red and Blue in table order.
                Strings.Add(table.Rows(i).Item(1).ToString())
            Next
        End If
        myConnection.Close()
    End Sub
    Public Sub addItemsKhodro(ByVal Strings1 As AutoCompleteStringCollection)
            Dim myConnection As OleDb.OleDbConnection = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" + System.Windows.Forms.Application.StartupPath + Variabalss.Bank)
            Dim myCommand As OleDbCommand = New OleDbCommand()
            Dim table As New DataTable
            myConnection.Open()
            myCommand.Connection = myConnection
            ' Car kinds come from NovCar, under the same clear-and-refill rule as the colours.
            myCommand.CommandText = "SELECT * From NovCar"
            table.Load(myCommand.ExecuteReader)
        If (table.Rows.Count > 0) Then
            Strings1.Clear()
            For i As Integer = 0 To (table.Rows.Count - 1)
                Strings1.Add(table.Rows(i).Item(1).ToString())
            Next
        End If
        myConnection.Close()
    End Sub
    ''' <summary>
    ''' Same as addItemsColor, but for the remarks in Tovzihatt.
    ''' </summary>
    Public Sub addItemsTovzihat(ByVal Strings2 As AutoCompleteStringCollection)
        Dim myConnection As OleDb.OleDbConnection = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" + System.Windows.Forms.Application.StartupPath + Variabalss.Bank)
        Dim myCommand As OleDbCommand = New OleDbCommand()
        Dim table As New DataTable
        myConnection.Open()
        myCommand.Connection = myConnection
        myCommand.CommandText = "SELECT * From Tovzihatt"
        table.Load(myCommand.ExecuteReader)
        If (table.Rows.Count > 0) Then
            Strings2.Clear()
            For i As Integer = 0 To (table.Rows.Count - 1)
                Strings2.Add(table.Rows(i).Item(1).ToString())
            Next
        End If
        ' The connection is closed only after Load has read every row into the table.
        myConnection.Close()
    End Sub
End Module

' Runs once at startup as a splash form. It applies the saved look, allows only one running copy
' of the program, and builds codes tied to this machine from a disk device ID. It then upgrades
' the Access database schema, loads report-layout and keyboard settings into shared variables, and
' opens the next form. Control moves from Logo_Load, which fills FA1, UpdCod, SText2 and CodeS, to
' Timer2, whose tick calls StartM. StartM compares FA1 and UpdCod with the values stored in
' viewForm, so Logo_Load has to finish before StartM runs.
Imports System.IO
Imports System.Management
Imports System.Diagnostics
Imports System.Data.OleDb

''' <summary>
''' The form is hidden during most of its work and only shows briefly. Its real output is the shared
''' variables it fills and the form it finally opens from StartM.
''' </summary>
Public Class Logo

    ''' <summary>
    ''' Applies the saved appearance from the first row of viewForm. The columns are read by
    ''' position, not by name: item 1 is the style, item 2 the background image bytes, item 3 goes
    ''' to SalemS and item 4 is the button caption. Reordering the columns in viewForm changes what
    ''' each line reads, and an empty table throws at the first Rows(0).
    ''' </summary>
    Private Sub StyleManagerS()
        ' Bank is appended directly to the startup folder with no separator in between, so its
        ' value must begin with the path separator and the database file name.
        Dim StyleManagerS1 As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim StyleManagerSCommand1 As New OleDbCommand
        Dim Dt1 As New DataTable
        StyleManagerS1.Open()
        StyleManagerSCommand1.Connection = StyleManagerS1
        StyleManagerSCommand1.CommandText = "SELECT * From viewForm"
        Dt1.Load(StyleManagerSCommand1.ExecuteReader)
        Main.btnNamN.Text = Dt1.Rows(0).Item(4).ToString
        ' Item(2) must hold a byte array. A DBNull or other value fails when it is passed to
        ' ConvertByteToImage.
        Main.BackgroundImage = ConvertByteToImage(Dt1.Rows(0).Item(2))
        Me.StyleManager1.ManagerStyle = Dt1.Rows(0).Item(1)
        SalemS = Dt1.Rows(0).Item(3).ToString
        StyleManagerS1.Close()
    End Sub
    ''' <summary>
    ''' Reads Tasavir\ImgA.jpg from the startup folder and stores its bytes in imgA. The UPDATE has
    ''' no WHERE clause, so it writes every row of ImgAsli. If the file is missing, the FileStream
    ''' in ConvertImageToByte throws, and that exception leaves Logo_Load before the instance check
    ''' runs.
    ''' </summary>
    Public Function ImageA()
        Dim StyleManagerS1 As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim StyleManagerSCommand1 As New OleDbCommand
        StyleManagerS1.Open()
        StyleManagerSCommand1.Connection = StyleManagerS1
        StyleManagerSCommand1.CommandText = "update ImgAsli set imgA=@stimage"
        StyleManagerSCommand1.Parameters.AddWithValue("@stimage", ConvertImageToByte(Application.StartupPath & "\Tasavir\ImgA.jpg"))
        StyleManagerSCommand1.ExecuteNonQuery()
        StyleManagerS1.Close()
    End Function
    ''' <summary>
    ''' Wraps the bytes in a MemoryStream and decodes them as a bitmap. The stream is left open
    ''' because Image.FromStream needs its source stream for as long as the image lives. Bytes that
    ''' are not a valid image make FromStream throw.
    ''' </summary>
    Public Function ConvertByteToImage(ByVal ImageByte() As Byte) As Image
        Dim MemoryStream1 As New MemoryStream(ImageByte)
        Dim Image1 As Image = Bitmap.FromStream(MemoryStream1)
        Return Image1
    End Function
    ''' <summary>
    ''' Takes the byte count from FileInfo and reads that many bytes in one call. Closing the
    ''' BinaryReader also closes the FileStream under it. ReadBytes takes an Integer, so a Long file
    ''' length above the Integer range overflows when it is converted.
    ''' </summary>
    Private Function ConvertImageToByte(ByVal ImageLocation As String) As Byte()
        Dim FileStream As New FileStream(ImageLocation, FileMode.Open, FileAccess.Read)
        Dim BinaryReader As New BinaryReader(FileStream)
        Dim ImageByte() As Byte
        Dim fi As New IO.FileInfo(ImageLocation)
        Dim numBytes As Long = fi.Length
        ImageByte = BinaryReader.ReadBytes(numBytes)
        BinaryReader.Close()
        Return ImageByte
    End Function
    ''' <summary>
    ''' Startup sequence: hide the form, apply the style, refresh the stored image, run the
    ''' single-instance check, then compute the machine codes. StartM is not called here. It runs
    ''' later from the Timer2 tick, and by then FA1 and UpdCod already hold the values it compares.
    ''' </summary>
    Private Sub Logo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        StyleManagerS()
        ImageA()
        virayeshKeyboard = False
        ' The current module's file name without its extension is the process name under which
        ' other copies of the program also appear.
        Dim CurrentProcess As String = _
        System.Diagnostics.Process.GetCurrentProcess.MainModule.ModuleName
        Dim CurrentProcessByName As String = _
        System.IO.Path.GetFileNameWithoutExtension(CurrentProcess)
        Dim Pro() As Process = System.Diagnostics.Process.GetProcessesByName( _
        CurrentProcessByName)
        ' The returned list includes this process itself, so a length above 1 means at least one
        ' other copy is already running. End then stops the application at once, before any timer
        ' can start StartM.
        If Pro.Length > 1 Then
            DevComponents.DotNetBar.MessageBoxEx.Show("نسخه دیگری از نرم افزار در حال اجرا می باشد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        Else
            ' Enabling Timer2 here means its first tick, and so StartM, comes only after Load has
            ' returned and the codes below have been computed.
            Timer2.Enabled = True
            Me.Show()
            ' TextBox1 is hidden but still used as a holding buffer: the disk ID is written into
            ' it and read back as text below.
            Me.TextBox1.Hide()

            ' serial starts empty, so when no drive qualifies, the digit loop below sees no
            ' characters and Str stays empty.
            Dim serial As String = "" ' will contain the serial number
            ' Queries WMI for every disk drive on the machine. Each result is a ManagementObject
            ' whose properties are read by name.
            Dim mosSerial As New ManagementObjectSearcher("root\CIMV2", _
                               "SELECT * FROM Win32_DiskDrive") ' Searching
            For Each moSerial As ManagementObject In mosSerial.Get
                ' moSerial means : Management Object Serial Number
                Dim PNPDeviceID As String = moSerial("PNPDeviceID")
                ' Each non-USB drive overwrites serial, so the last such drive in the WMI result
                ' wins. A PNPDeviceID shorter than three characters makes Substring throw, and a
                ' null one makes the comparison fail before that.
                If PNPDeviceID.Substring(0, 3) <> "USB" Then serial = moSerial("PNPDeviceID").ToString
            Next
            TextBox1.Text = (serial.ToString)

            Dim Str As String = ""
            Dim Str1 As String = ""
            SText2 = ""
            Dim Str2 As String = ""
            ' Keeps only the digits of the device ID and appends three times each digit as decimal
            ' text. For example, the digits 1, 4 and 7 give "3", "12" and "21", so Str becomes
            ' "31221". Letters and symbols are skipped.
            For Each ch As Char In TextBox1.Text()
                If IsNumeric(ch) Then
                    Str &= Val(ch) * 3
                End If
            Next
            ' Interleaves pieces of Str (characters 1-2, 3-4, 5-6, 7-9) with pieces of TextBox2's
            ' current text (1-2, 3-4, 5-6, 7). The result is at most 16 characters long. Mid
            ' returns an empty string past the end of its input, so short inputs simply give a
            ' shorter Str1 instead of an error.
            Str1 = Mid(Str, 1, 2) & Mid(TextBox2.Text, 1, 2) & Mid(Str, 3, 2) & Mid(TextBox2.Text, 3, 2) & Mid(Str, 5, 2) & Mid(TextBox2.Text, 5, 2) & Mid(Str, 7, 3) & Mid(TextBox2.Text, 7, 1)
            ' Reorders Str1 in three-character blocks: 1-3, 7-9, 4-6, 13-15, 10-12. Character 16
            ' is dropped. For example, "1234567890123456" becomes "123" & "789" & "456" & "345" &
            ' "012" = "123789456345012".
            Str2 = Mid(Str1, 1, 3) & Mid(Str1, 7, 3) & Mid(Str1, 4, 3) & Mid(Str1, 13, 3) & Mid(Str1, 10, 3)
            ' SText2 is Str2 with 2 replaced by H, 5 by S and 1 by A, and every other character
            ' kept as is. For example, "123" becomes "AH3". Any non-digit from TextBox2 has a Val
            ' of 0 and falls through unchanged.
            For Each chh As Char In Str2
                If Val(chh) = 2 Then
                    SText2 &= "H"
                ElseIf Val(chh) = 5 Then
                    SText2 &= "S"
                ElseIf Val(chh) = 1 Then
                    SText2 &= "A"
                Else
                    SText2 &= chh
                End If
            Next

            ' Val turns Str2 into a number, adds 5000000, and appends the fixed digits "123456789"
            ' as text. For example, Str2 "123" gives 5000123 and FA "5000123123456789".
            Dim FA As String = Val(Str2) + 5000000 & "123456789"
            ' Takes overlapping slices of FA: 1-3, 7-9, 4-6, 6-8 and 7-9 again. For FA
            ' "5000123123456789" the slices are "500", "312", "012", "231" and "312", so FA2 is
            ' "500312012231312".
            Dim FA2 As String = Mid(FA, 1, 3) & Mid(FA, 7, 3) & Mid(FA, 4, 3) & Mid(FA, 6, 3) & Mid(FA, 7, 3)
            ' FA1 and UpdCod are cleared before the loop because it appends to them. Without the
            ' reset, a second run of Load would extend the old values instead of replacing them.
            FA1 = ""
            Dim Array As String

            Dim cnt As Integer = 0
            Array = FA2

            UpdCod = ""
            For Each ch As Char In Array
                cnt = cnt + 1
                ' FA1 is FA2 with 6 replaced by H, 3 by S and 2 by A. The example
                ' "500312012231312" becomes "500S1A01AAS1S1A". StartM compares this value with the
                ' CodeF column.
                If Val(ch) = 6 Then
                    FA1 &= "H"
                ElseIf Val(ch) = 3 Then
                    FA1 &= "S"
                ElseIf Val(ch) = 2 Then
                    FA1 &= "A"
                Else
                    FA1 &= ch
                End If

                ' cnt counts characters from 1, so only the first six characters of FA2 feed
                ' UpdCod.
                If Not cnt > 6 Then
                    ' Each of those six digits maps to one letter through the table below. For
                    ' example, "500312" gives S, M, M, A, O, H, so UpdCod is "SMMAOH". StartM
                    ' compares this with the UpdateCode column.
                    Select Case Val(ch)
                        Case 0
                            UpdCod &= "M"
                        Case 1
                            UpdCod &= "O"
                        Case 2
                            UpdCod &= "H"
                        Case 3
                            UpdCod &= "A"
                        Case 4
                            UpdCod &= "D"
                        Case 5
                            UpdCod &= "S"
                        Case 6
                            UpdCod &= "F"
                        Case 7
                            UpdCod &= "R"
                        Case 8
                            UpdCod &= "I"
                        Case 9
                            UpdCod &= "E"
                    End Select

                End If
            Next
            ' CodeS receives the same value as FA1, so other code can read the computed code under
            ' that name as well.
            CodeS = FA1
        End If
    End Sub
    ''' <summary>
    ''' Runs a single time: it removes the form from the taskbar, stops itself, and hands over to
    ''' Timer2. Timer2's tick then calls StartM.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.ShowInTaskbar = False
        Timer1.Enabled = False
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Creates the Tovzihatt table, with an autonumber ID and a memo column, only when the schema
    ''' reports no table of that name. Running it again on a database that already has the table
    ''' does nothing.
    ''' </summary>
    Public Function addNewTable()
        Dim oConn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        oConn.Open()
        ' The restriction array filters the schema rows by catalog, schema, table name and table
        ' type. A count of zero rows means the table is absent.
        Dim isTablePresent As DataTable = oConn.GetOleDbSchemaTable(Data.OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, "Tovzihatt", "TABLE"})
        oConn.Close()
        If isTablePresent.Rows.Count > 0 Then
            ' Table exist
        Else
            ' The same connection object is reopened after the schema check. The Using block then
            ' disposes it, so it cannot be used after this method.
            Using oConn
                oConn.Open()
                Using oCmd As New OleDbCommand
                    oCmd.Connection = oConn
                    oCmd.CommandText = "CREATE TABLE Tovzihatt (ID COUNTER, Tovzih MEMO)"
                    Try
                        ' A failed CREATE TABLE is written to the console and does not stop
                        ' startup.
                        oCmd.ExecuteNonQuery()
                        Console.WriteLine("Table created.")
                    Catch ex As Exception
                        Console.WriteLine(ex.Message)
                    End Try
                End Using
                oConn.Close()
            End Using
        End If
    End Function
    ''' <summary>
    ''' Upgrades viewForm in place. It loads the table once to learn which columns exist, then for
    ''' each missing group it adds the columns and fills every row with defaults. The check works
    ''' even when the table is empty, because DataTable.Load creates the columns from the reader's
    ''' schema. StartM later reads all of these columns by name, so it must run after this method.
    ''' </summary>
    Public Function AddClummnsForCheckUpdate()
        Dim StyleManagerS1 As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim StyleManagerSCommand1 As New OleDbCommand
        Dim Dt1 As New DataTable
        StyleManagerS1.Open()
        StyleManagerSCommand1.Connection = StyleManagerS1
        StyleManagerSCommand1.CommandText = "SELECT * From viewForm"
        Dt1.Load(StyleManagerSCommand1.ExecuteReader)
        StyleManagerS1.Close()

        Dim oConn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim oComm As New OleDbCommand
        oComm.Connection = oConn
        ' UpdateCode is added with no value written into it. On the first run after the upgrade,
        ' the stored code therefore cannot equal UpdCod, and StartM opens frmUpdCod.
        If Dt1.Columns("UpdateCode") Is Nothing Then
            oComm.CommandText = "ALTER TABLE viewForm ADD COLUMN UpdateCode TEXT(25)"
            ' A failed ALTER is swallowed, though the connection is closed. The UPDATE that follows
            ' then runs against a column that may not exist.
            Try
                oConn.Open()
                oComm.ExecuteNonQuery()
            Catch ex1 As OleDbException
            Catch ex As Exception
            Finally
                oConn.Close()
            End Try

        End If
        ' BackRpt gets the default "N" in every row, through a separate connection opened after
        ' the ALTER.
        If Dt1.Columns("BackRpt") Is Nothing Then
            oComm.CommandText = "ALTER TABLE viewForm ADD COLUMN BackRpt TEXT(25)"
            Try
                oConn.Open()
                oComm.ExecuteNonQuery()
            Catch ex1 As OleDbException
            Catch ex As Exception
            Finally
                oConn.Close()
            End Try

            Dim Upd1 As New OleDbConnection
            Upd1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
            Upd1.Open()
            Dim UpdCmd1 As New OleDbCommand
            UpdCmd1.Connection = Upd1
            UpdCmd1.CommandText = "update viewForm set BackRpt=@BackRpt"
            UpdCmd1.Parameters.AddWithValue("@BackRpt", "N")
            UpdCmd1.ExecuteNonQuery()
            Upd1.Close()
            UpdCmd1.Dispose()
            Upd1.Dispose()
        End If
        ' All sixteen report-layout columns are added in one ALTER, so t11Top stands in for the
        ' whole group. StartM reads every position in the unit that t1Top shows, so a database
        ' kept in twips (t1Top of 30 or more) gets the centimetre defaults in twips.
        If Dt1.Columns("t11Top") Is Nothing Then
            ' oComm already uses oConn; this line assigns the same connection again.
            oComm.Connection = oConn
            oComm.CommandText = "ALTER TABLE viewForm ADD COLUMN t11Top TEXT(50), t11Left TEXT(50), t11Width TEXT(50), t11Heigth TEXT(50), t11FontN TEXT(50), t11FontS TEXT(50), t11FontB TEXT(50),t12Top TEXT(50), t12Left TEXT(50), t12Width TEXT(50), t12Heigth TEXT(50), t12FontN TEXT(50), t12FontS TEXT(50), t12FontB TEXT(50),NameRpt TEXT(50), TelRpt TEXT(50)"
            Try
                oConn.Open()
                oComm.ExecuteNonQuery()
            Catch ex1 As OleDbException
            Catch ex As Exception
            Finally
                oConn.Close()
            End Try

            Dim Upd1 As New OleDbConnection
            Upd1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
            Upd1.Open()
            Dim UpdCmd1 As New OleDbCommand
            UpdCmd1.Connection = Upd1
            UpdCmd1.CommandText = "update viewForm set t11Top=@t11Top, t11Left=@t11Left, t11Width=@t11Width, t11Heigth=@t11Heigth, t11FontB=@t11FontB, t11FontS=@t11FontS, t11FontN=@t11FontN, t12Top=@t12Top, t12Left=@t12Left, t12Width=@t12Width, t12Heigth=@t12Heigth, t12FontB=@t12FontB, t12FontS=@t12FontS, t12FontN=@t12FontN, NameRpt=@NameRpt, TelRpt=@TelRpt"
            ' Rows(0) throws if viewForm has no rows. The comparison goes through late binding, so
            ' t1Top must hold text that converts to a number.
            Dim Twip As Boolean = Dt1.Rows(0).Item("t1Top") >= 30
            ' IIf evaluates both branches every time. Twip-mode values are products with TwipCm,
            ' while centimetre-mode values are written as the literal strings below. All of them
            ' go into TEXT(50) columns.
            UpdCmd1.Parameters.AddWithValue("@t11Top", IIf(Twip, 20 * TwipCm, "20"))
            UpdCmd1.Parameters.AddWithValue("@t11Left", IIf(Twip, 25 * TwipCm, "25"))
            UpdCmd1.Parameters.AddWithValue("@t11Width", IIf(Twip, 3.5 * TwipCm, "3.5"))
            UpdCmd1.Parameters.AddWithValue("@t11Heigth", IIf(Twip, 0.6 * TwipCm, "0.6"))
            ' Font settings are written the same in both unit modes, because only positions and
            ' sizes depend on the unit.
            UpdCmd1.Parameters.AddWithValue("@t11FontB", "1")
            UpdCmd1.Parameters.AddWithValue("@t11FontS", "10")
            UpdCmd1.Parameters.AddWithValue("@t11FontN", "B Zar")
            UpdCmd1.Parameters.AddWithValue("@t12Top", IIf(Twip, 20.7 * TwipCm, "20.7"))
            UpdCmd1.Parameters.AddWithValue("@t12Left", IIf(Twip, 25 * TwipCm, "25"))
            UpdCmd1.Parameters.AddWithValue("@t12Width", IIf(Twip, 3.5 * TwipCm, "3.5"))
            UpdCmd1.Parameters.AddWithValue("@t12Heigth", IIf(Twip, 0.6 * TwipCm, "0.6"))
            UpdCmd1.Parameters.AddWithValue("@t12FontB", "1")
            UpdCmd1.Parameters.AddWithValue("@t12FontS", "10")
            UpdCmd1.Parameters.AddWithValue("@t12FontN", "B Zar")
            UpdCmd1.Parameters.AddWithValue("@NameRpt", "N")
            UpdCmd1.Parameters.AddWithValue("@TelRpt", "N")
            UpdCmd1.ExecuteNonQuery()
            Upd1.Close()
            UpdCmd1.Dispose()
            Upd1.Dispose()
        End If
        ' OrientionRpt gets the default "N" in every row, like BackRpt above.
        If Dt1.Columns("OrientionRpt") Is Nothing Then
            oComm.CommandText = "ALTER TABLE viewForm ADD COLUMN OrientionRpt TEXT(25)"
            Try
                oConn.Open()
                oComm.ExecuteNonQuery()
            Catch ex1 As OleDbException
            Catch ex As Exception
            Finally
                oConn.Close()
            End Try

            Dim Upd1 As New OleDbConnection
            Upd1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
            Upd1.Open()
            Dim UpdCmd1 As New OleDbCommand
            UpdCmd1.Connection = Upd1
            UpdCmd1.CommandText = "update viewForm set OrientionRpt=@OrientionRpt"
            UpdCmd1.Parameters.AddWithValue("@OrientionRpt", "N")
            UpdCmd1.ExecuteNonQuery()
            Upd1.Close()
            UpdCmd1.Dispose()
            Upd1.Dispose()
        End If
    End Function
    ''' <summary>
    ''' Adds both BackAddress columns when BackAddressA5 is missing. The check looks only at A5, so
    ''' a table that has A5 but not A4 is treated as already upgraded. Both branches then call
    ''' UpdateImageAddress, so the stored paths are rewritten on every start.
    ''' </summary>
    Public Function AddClummnsForCheckUpdateImgAsli()
        Dim StyleManagerS1 As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim StyleManagerSCommand1 As New OleDbCommand
        Dim Dt1 As New DataTable
        StyleManagerS1.Open()
        StyleManagerSCommand1.Connection = StyleManagerS1
        StyleManagerSCommand1.CommandText = "SELECT * From ImgAsli"
        Dt1.Load(StyleManagerSCommand1.ExecuteReader)
        StyleManagerS1.Close()

        Dim oConn = New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim oComm As New OleDbCommand
        oComm.Connection = oConn
        If Dt1.Columns("BackAddressA5") Is Nothing Then
            oComm.CommandText = "ALTER TABLE ImgAsli ADD COLUMN BackAddressA4 TEXT(250), BackAddressA5 TEXT(250)"
            Try
                oConn.Open()
                oComm.ExecuteNonQuery()
            Catch ex1 As OleDbException
            Catch ex As Exception
            Finally
                oConn.Close()
            End Try
            ' Calling UpdateImageAddress after every start keeps the stored image folder in step
            ' with the program's current startup folder, even after the program is moved.
            UpdateImageAddress()
        Else
            UpdateImageAddress()
        End If
    End Function
    ''' <summary>
    ''' Sets BackAddressA4 and BackAddressA5 in every ImgAsli row to the Tasavir folder under the
    ''' startup path.
    ''' </summary>
    Private Function UpdateImageAddress()
        Dim Upd1 As New OleDbConnection
        Upd1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        Upd1.Open()
        Dim UpdCmd1 As New OleDbCommand
        UpdCmd1.Connection = Upd1
        UpdCmd1.CommandText = "update ImgAsli set BackAddressA4=@BackAddressA4, BackAddressA5=@BackAddressA5"
        UpdCmd1.Parameters.AddWithValue("@BackAddressA4", (Application.StartupPath & "\Tasavir"))
        UpdCmd1.Parameters.AddWithValue("@BackAddressA5", (Application.StartupPath & "\Tasavir"))
        UpdCmd1.ExecuteNonQuery()
        Upd1.Close()
        UpdCmd1.Dispose()
        Upd1.Dispose()
    End Function
    ''' <summary>
    ''' Main startup step, reached from the Timer2 tick. The schema upgrades run first because the
    ''' reads below expect UpdateCode, BackRpt, OrientionRpt, the t11 and t12 columns, and the
    ''' Tovzihatt table to exist. StartM then loads the layout and keyboard settings into shared
    ''' variables and opens one form, chosen by the activation checks.
    ''' </summary>
    Private Sub StartM()
        Me.Hide()
        AddClummnsForCheckUpdate()
        AddClummnsForCheckUpdateImgAsli()
        addNewTable()
        Dim StyleManagerS1 As New OleDbConnection("provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank)
        Dim StyleManagerSCommand1 As New OleDbCommand
        Dim Dt1 As New DataTable
        Dim StyleManagerSCommand2 As New OleDbCommand
        Dim Dt2 As New DataTable
        StyleManagerS1.Open()
        Try
        StyleManagerSCommand1.Connection = StyleManagerS1
        StyleManagerSCommand1.CommandText = "SELECT * From viewForm"
        Dt1.Load(StyleManagerSCommand1.ExecuteReader)
        StyleManagerSCommand2.Connection = StyleManagerS1
        StyleManagerSCommand2.CommandText = "SELECT * From Keybordd"
        Dt2.Load(StyleManagerSCommand2.ExecuteReader)
        ' When viewForm is empty, no layout values are loaded and no form is opened. Only the
        ' keyboard settings below can still be read.
        If Dt1.Rows.Count > 0 Then
            CodeS1 = Dt1.Rows(0).Item("CodeF").ToString
            ' A t1Top below 30 is taken to mean the stored layout is in centimetres. Each position
            ' and size is then multiplied by TwipCm, so the working variables hold twips. Text
            ' that does not convert to a number throws here.
            If Dt1.Rows(0).Item("t1Top") < 30 Then
                Debug.Print("Cm Tanzimat Aval")
                t1Topp = Dt1.Rows(0).Item("t1Top").ToString * TwipCm
                t1Leftt = Dt1.Rows(0).Item("t1Left").ToString * TwipCm
                t1Widthh = Dt1.Rows(0).Item("t1Width").ToString * TwipCm
                t1Heigthh = Dt1.Rows(0).Item("t1Heigth").ToString * TwipCm
                ' Font bold, size and name are copied as text with no unit change.
                t1FontBb = Dt1.Rows(0).Item("t1FontB").ToString
                t1FontSs = Dt1.Rows(0).Item("t1FontS").ToString
                t1FontNn = Dt1.Rows(0).Item("t1FontN").ToString
                t2Topp = Dt1.Rows(0).Item("t2Top").ToString * TwipCm
                t2Leftt = Dt1.Rows(0).Item("t2Left").ToString * TwipCm
                t2Widthh = Dt1.Rows(0).Item("t2Width").ToString * TwipCm
                t2Heigthh = Dt1.Rows(0).Item("t2Heigth").ToString * TwipCm
                t2FontBb = Dt1.Rows(0).Item("t2FontB").ToString
                t2FontSs = Dt1.Rows(0).Item("t2FontS").ToString
                t2FontNn = Dt1.Rows(0).Item("t2FontN").ToString
                t3Topp = Dt1.Rows(0).Item("t3Top").ToString * TwipCm
                t3Leftt = Dt1.Rows(0).Item("t3Left").ToString * TwipCm
                t3Widthh = Dt1.Rows(0).Item("t3Width").ToString * TwipCm
                t3Heigthh = Dt1.Rows(0).Item("t3Heigth").ToString * TwipCm
                t3FontBb = Dt1.Rows(0).Item("t3FontB").ToString
                t3FontSs = Dt1.Rows(0).Item("t3FontS").ToString
                t3FontNn = Dt1.Rows(0).Item("t3FontN").ToString
                t4Topp = Dt1.Rows(0).Item("t4Top").ToString * TwipCm
                t4Leftt = Dt1.Rows(0).Item("t4Left").ToString * TwipCm
                t4Widthh = Dt1.Rows(0).Item("t4Width").ToString * TwipCm
                t4Heigthh = Dt1.Rows(0).Item("t4Heigth").ToString * TwipCm
                t4FontBb = Dt1.Rows(0).Item("t4FontB").ToString
                t4FontSs = Dt1.Rows(0).Item("t4FontS").ToString
                t4FontNn = Dt1.Rows(0).Item("t4FontN").ToString
                t5Topp = Dt1.Rows(0).Item("t5Top").ToString * TwipCm
                t5Leftt = Dt1.Rows(0).Item("t5Left").ToString * TwipCm
                t5Widthh = Dt1.Rows(0).Item("t5Width").ToString * TwipCm
                t5Heigthh = Dt1.Rows(0).Item("t5Heigth").ToString * TwipCm
                t5FontBb = Dt1.Rows(0).Item("t5FontB").ToString
                t5FontSs = Dt1.Rows(0).Item("t5FontS").ToString
                t5FontNn = Dt1.Rows(0).Item("t5FontN").ToString
                t6Topp = Dt1.Rows(0).Item("t6Top").ToString * TwipCm
                t6Leftt = Dt1.Rows(0).Item("t6Left").ToString * TwipCm
                t6Widthh = Dt1.Rows(0).Item("t6Width").ToString * TwipCm
                t6Heigthh = Dt1.Rows(0).Item("t6Heigth").ToString * TwipCm
                t6FontBb = Dt1.Rows(0).Item("t6FontB").ToString
                t6FontSs = Dt1.Rows(0).Item("t6FontS").ToString
                t6FontNn = Dt1.Rows(0).Item("t6FontN").ToString
                t7Topp = Dt1.Rows(0).Item("t7Top").ToString * TwipCm
                t7Leftt = Dt1.Rows(0).Item("t7Left").ToString * TwipCm
                t7Widthh = Dt1.Rows(0).Item("t7Width").ToString * TwipCm
                t7Heigthh = Dt1.Rows(0).Item("t7Heigth").ToString * TwipCm
                t7FontBb = Dt1.Rows(0).Item("t7FontB").ToString
                t7FontSs = Dt1.Rows(0).Item("t7FontS").ToString
                t7FontNn = Dt1.Rows(0).Item("t7FontN").ToString
                t8Topp = Dt1.Rows(0).Item("t8Top").ToString * TwipCm
                t8Leftt = Dt1.Rows(0).Item("t8Left").ToString * TwipCm
                t8Widthh = Dt1.Rows(0).Item("t8Width").ToString * TwipCm
                t8Heigthh = Dt1.Rows(0).Item("t8Heigth").ToString * TwipCm
                t8FontBb = Dt1.Rows(0).Item("t8FontB").ToString
                t8FontSs = Dt1.Rows(0).Item("t8FontS").ToString
                t8FontNn = Dt1.Rows(0).Item("t8FontN").ToString
                t9Topp = Dt1.Rows(0).Item("t9Top").ToString * TwipCm
                t9Leftt = Dt1.Rows(0).Item("t9Left").ToString * TwipCm
                t9Widthh = Dt1.Rows(0).Item("t9Width").ToString * TwipCm
                t9Heigthh = Dt1.Rows(0).Item("t9Heigth").ToString * TwipCm
                t9FontBb = Dt1.Rows(0).Item("t9FontB").ToString
                t9FontSs = Dt1.Rows(0).Item("t9FontS").ToString
                t9FontNn = Dt1.Rows(0).Item("t9FontN").ToString
                t11Topp = Dt1.Rows(0).Item("t11Top").ToString * TwipCm
                t11Leftt = Dt1.Rows(0).Item("t11Left").ToString * TwipCm
                t11Widthh = Dt1.Rows(0).Item("t11Width").ToString * TwipCm
                t11Heigthh = Dt1.Rows(0).Item("t11Heigth").ToString * TwipCm
                t11FontBb = Dt1.Rows(0).Item("t11FontB").ToString
                t11FontSs = Dt1.Rows(0).Item("t11FontS").ToString
                t11FontNn = Dt1.Rows(0).Item("t11FontN").ToString
                t12Topp = Dt1.Rows(0).Item("t12Top").ToString * TwipCm
                t12Leftt = Dt1.Rows(0).Item("t12Left").ToString * TwipCm
                t12Widthh = Dt1.Rows(0).Item("t12Width").ToString * TwipCm
                t12Heigthh = Dt1.Rows(0).Item("t12Heigth").ToString * TwipCm
                t12FontBb = Dt1.Rows(0).Item("t12FontB").ToString
                t12FontSs = Dt1.Rows(0).Item("t12FontS").ToString
                t12FontNn = Dt1.Rows(0).Item("t12FontN").ToString
                ' t10 stores only position and size, so it has no font values to read.
                t10Topp = Dt1.Rows(0).Item("t10Top").ToString * TwipCm
                t10Leftt = Dt1.Rows(0).Item("t10Left").ToString * TwipCm
                t10Widthh = Dt1.Rows(0).Item("t10Width").ToString * TwipCm
                t10Heigthh = Dt1.Rows(0).Item("t10Heigth").ToString * TwipCm
            Else
                Debug.Print("Not Cm Tanzimat Aval")
                ' Here the stored values are in twips. Dividing by TwipCm gives centimetres, which
                ' SaveTanzimatToCm writes back to the database and then converts to twips in
                ' memory. After either branch, the working variables hold twips and the database
                ' holds centimetres, so the next start takes the first branch.
                t1Topp = Dt1.Rows(0).Item("t1Top").ToString / TwipCm
                t1Leftt = Dt1.Rows(0).Item("t1Left").ToString / TwipCm
                t1Widthh = Dt1.Rows(0).Item("t1Width").ToString / TwipCm
                t1Heigthh = Dt1.Rows(0).Item("t1Heigth").ToString / TwipCm
                t1FontBb = Dt1.Rows(0).Item("t1FontB").ToString
                t1FontSs = Dt1.Rows(0).Item("t1FontS").ToString
                t1FontNn = Dt1.Rows(0).Item("t1FontN").ToString
                t2Topp = Dt1.Rows(0).Item("t2Top").ToString / TwipCm
                t2Leftt = Dt1.Rows(0).Item("t2Left").ToString / TwipCm
                t2Widthh = Dt1.Rows(0).Item("t2Width").ToString / TwipCm
                t2Heigthh = Dt1.Rows(0).Item("t2Heigth").ToString / TwipCm
                t2FontBb = Dt1.Rows(0).Item("t2FontB").ToString
                t2FontSs = Dt1.Rows(0).Item("t2FontS").ToString
                t2FontNn = Dt1.Rows(0).Item("t2FontN").ToString
                t3Topp = Dt1.Rows(0).Item("t3Top").ToString / TwipCm
                t3Leftt = Dt1.Rows(0).Item("t3Left").ToString / TwipCm
                t3Widthh = Dt1.Rows(0).Item("t3Width").ToString / TwipCm
                t3Heigthh = Dt1.Rows(0).Item("t3Heigth").ToString / TwipCm
                t3FontBb = Dt1.Rows(0).Item("t3FontB").ToString
                t3FontSs = Dt1.Rows(0).Item("t3FontS").ToString
                t3FontNn = Dt1.Rows(0).Item("t3FontN").ToString
                t4Topp = Dt1.Rows(0).Item("t4Top").ToString / TwipCm
                t4Leftt = Dt1.Rows(0).Item("t4Left").ToString / TwipCm
                t4Widthh = Dt1.Rows(0).Item("t4Width").ToString / TwipCm
                t4Heigthh = Dt1.Rows(0).Item("t4Heigth").ToString / TwipCm
                t4FontBb = Dt1.Rows(0).Item("t4FontB").ToString
                t4FontSs = Dt1.Rows(0).Item("t4FontS").ToString
                t4FontNn = Dt1.Rows(0).Item("t4FontN").ToString
                t5Topp = Dt1.Rows(0).Item("t5Top").ToString / TwipCm
                t5Leftt = Dt1.Rows(0).Item("t5Left").ToString / TwipCm
                t5Widthh = Dt1.Rows(0).Item("t5Width").ToString / TwipCm
                t5Heigthh = Dt1.Rows(0).Item("t5Heigth").ToString / TwipCm
                t5FontBb = Dt1.Rows(0).Item("t5FontB").ToString
                t5FontSs = Dt1.Rows(0).Item("t5FontS").ToString
                t5FontNn = Dt1.Rows(0).Item("t5FontN").ToString
                t6Topp = Dt1.Rows(0).Item("t6Top").ToString / TwipCm
                t6Leftt = Dt1.Rows(0).Item("t6Left").ToString / TwipCm
                t6Widthh = Dt1.Rows(0).Item("t6Width").ToString / TwipCm
                t6Heigthh = Dt1.Rows(0).Item("t6Heigth").ToString / TwipCm
                t6FontBb = Dt1.Rows(0).Item("t6FontB").ToString
                t6FontSs = Dt1.Rows(0).Item("t6FontS").ToString
                t6FontNn = Dt1.Rows(0).Item("t6FontN").ToString
                t7Topp = Dt1.Rows(0).Item("t7Top").ToString / TwipCm
                t7Leftt = Dt1.Rows(0).Item("t7Left").ToString / TwipCm
                t7Widthh = Dt1.Rows(0).Item("t7Width").ToString / TwipCm
                t7Heigthh = Dt1.Rows(0).Item("t7Heigth").ToString / TwipCm
                t7FontBb = Dt1.Rows(0).Item("t7FontB").ToString
                t7FontSs = Dt1.Rows(0).Item("t7FontS").ToString
                t7FontNn = Dt1.Rows(0).Item("t7FontN").ToString
                t8Topp = Dt1.Rows(0).Item("t8Top").ToString / TwipCm
                t8Leftt = Dt1.Rows(0).Item("t8Left").ToString / TwipCm
                t8Widthh = Dt1.Rows(0).Item("t8Width").ToString / TwipCm
                t8Heigthh = Dt1.Rows(0).Item("t8Heigth").ToString / TwipCm
                t8FontBb = Dt1.Rows(0).Item("t8FontB").ToString
                t8FontSs = Dt1.Rows(0).Item("t8FontS").ToString
                t8FontNn = Dt1.Rows(0).Item("t8FontN").ToString
                t9Topp = Dt1.Rows(0).Item("t9Top").ToString / TwipCm
                t9Leftt = Dt1.Rows(0).Item("t9Left").ToString / TwipCm
                t9Widthh = Dt1.Rows(0).Item("t9Width").ToString / TwipCm
                t9Heigthh = Dt1.Rows(0).Item("t9Heigth").ToString / TwipCm
                t9FontBb = Dt1.Rows(0).Item("t9FontB").ToString
                t9FontSs = Dt1.Rows(0).Item("t9FontS").ToString
                t9FontNn = Dt1.Rows(0).Item("t9FontN").ToString
                t11Topp = Dt1.Rows(0).Item("t11Top").ToString / TwipCm
                t11Leftt = Dt1.Rows(0).Item("t11Left").ToString / TwipCm
                t11Widthh = Dt1.Rows(0).Item("t11Width").ToString / TwipCm
                t11Heigthh = Dt1.Rows(0).Item("t11Heigth").ToString / TwipCm
                t11FontBb = Dt1.Rows(0).Item("t11FontB").ToString
                t11FontSs = Dt1.Rows(0).Item("t11FontS").ToString
                t11FontNn = Dt1.Rows(0).Item("t11FontN").ToString
                t12Topp = Dt1.Rows(0).Item("t12Top").ToString / TwipCm
                t12Leftt = Dt1.Rows(0).Item("t12Left").ToString / TwipCm
                t12Widthh = Dt1.Rows(0).Item("t12Width").ToString / TwipCm
                t12Heigthh = Dt1.Rows(0).Item("t12Heigth").ToString / TwipCm
                t12FontBb = Dt1.Rows(0).Item("t12FontB").ToString
                t12FontSs = Dt1.Rows(0).Item("t12FontS").ToString
                t12FontNn = Dt1.Rows(0).Item("t12FontN").ToString
                t10Topp = Dt1.Rows(0).Item("t10Top").ToString / TwipCm
                t10Leftt = Dt1.Rows(0).Item("t10Left").ToString / TwipCm
                t10Widthh = Dt1.Rows(0).Item("t10Width").ToString / TwipCm
                t10Heigthh = Dt1.Rows(0).Item("t10Heigth").ToString / TwipCm

                SaveTanzimatToCm()
            End If
            ' The report options are copied as raw text. After an upgrade, NameRpt, BackRpt and
            ' OrientionRpt hold the default "N" written by AddClummnsForCheckUpdate.
            A4A5 = Dt1.Rows(0).Item("RptPage").ToString
            Aks = Dt1.Rows(0).Item("AksRpt").ToString
            NameM = Dt1.Rows(0).Item("NameRpt").ToString
            TelM = Dt1.Rows(0).Item("TelRpt").ToString
            Zamine = Dt1.Rows(0).Item("BackRpt").ToString
            RptPortrait = Dt1.Rows(0).Item("OrientionRpt").ToString
            NAzemayeshi1 = Dt1.Rows(0).Item("Nazmaeshiii").ToString

            ' Three checks decide which form opens. If FA1 differs from CodeF, frmFaalsazi opens.
            ' If FA1 matches but UpdCod differs from UpdateCode, frmUpdCod opens. If both match, a
            ' non-empty sixth column (read by position) opens frmVorod, and otherwise Main opens.
            If FA1 = CodeS1 Then
                If Dt1.Rows(0).Item("UpdateCode").ToString = UpdCod Then
                    If Dt1.Rows(0).Item(5).ToString <> "" Then
                        frmVorod.Show()
                    Else
                        Main.Show()
                    End If
                Else
                    frmUpdCod.Show()
                End If
            Else
                frmFaalsazi.Show()
            End If

        End If
        ' Copies the first row of Keybordd into the shared K/k variables by column name. This runs
        ' whether or not viewForm had rows, and it is skipped when Keybordd is empty.
        If Dt2.Rows.Count > 0 Then
            K1 = Dt2.Rows(0).Item("b1").ToString
            K2 = Dt2.Rows(0).Item("b2").ToString
            K3 = Dt2.Rows(0).Item("b3").ToString
            K4 = Dt2.Rows(0).Item("b4").ToString
            K5 = Dt2.Rows(0).Item("b5").ToString
            K6 = Dt2.Rows(0).Item("b6").ToString
            k7 = Dt2.Rows(0).Item("b7").ToString
            k8 = Dt2.Rows(0).Item("b8").ToString
            k9 = Dt2.Rows(0).Item("b9").ToString
            k10 = Dt2.Rows(0).Item("b10").ToString
            k11 = Dt2.Rows(0).Item("b11").ToString
            k12 = Dt2.Rows(0).Item("b12").ToString
            k13 = Dt2.Rows(0).Item("b13").ToString
            k14 = Dt2.Rows(0).Item("b14").ToString
            k15 = Dt2.Rows(0).Item("b15").ToString
            k16 = Dt2.Rows(0).Item("b16").ToString
            k17 = Dt2.Rows(0).Item("b17").ToString
            k18 = Dt2.Rows(0).Item("b18").ToString
            k19 = Dt2.Rows(0).Item("b19").ToString
            k20 = Dt2.Rows(0).Item("b20").ToString
            K21 = Dt2.Rows(0).Item("b21").ToString
            K22 = Dt2.Rows(0).Item("b22").ToString
            K23 = Dt2.Rows(0).Item("b23").ToString
            K24 = Dt2.Rows(0).Item("b24").ToString
            K25 = Dt2.Rows(0).Item("b25").ToString
            K26 = Dt2.Rows(0).Item("b26").ToString
            k27 = Dt2.Rows(0).Item("b27").ToString
            k28 = Dt2.Rows(0).Item("b28").ToString
            k29 = Dt2.Rows(0).Item("b29").ToString
            k30 = Dt2.Rows(0).Item("b30").ToString
            k31 = Dt2.Rows(0).Item("b31").ToString
            k32 = Dt2.Rows(0).Item("b32").ToString
            k33 = Dt2.Rows(0).Item("b33").ToString
            k34 = Dt2.Rows(0).Item("b34").ToString
            k35 = Dt2.Rows(0).Item("b35").ToString
            k37 = Dt2.Rows(0).Item("b37").ToString
            k38 = Dt2.Rows(0).Item("b38").ToString
            k39 = Dt2.Rows(0).Item("b39").ToString
            k40 = Dt2.Rows(0).Item("b40").ToString
            K41 = Dt2.Rows(0).Item("b41").ToString
            K42 = Dt2.Rows(0).Item("b42").ToString
            K43 = Dt2.Rows(0).Item("b43").ToString
            K44 = Dt2.Rows(0).Item("b44").ToString
            K45 = Dt2.Rows(0).Item("b45").ToString
            K46 = Dt2.Rows(0).Item("b46").ToString
            k47 = Dt2.Rows(0).Item("b47").ToString
            k48 = Dt2.Rows(0).Item("b48").ToString
            k49 = Dt2.Rows(0).Item("b49").ToString
            k50 = Dt2.Rows(0).Item("b50").ToString
            k51 = Dt2.Rows(0).Item("b51").ToString
            k52 = Dt2.Rows(0).Item("b52").ToString
            k53 = Dt2.Rows(0).Item("b53").ToString
            k54 = Dt2.Rows(0).Item("b54").ToString
            k55 = Dt2.Rows(0).Item("b55").ToString
            k56 = Dt2.Rows(0).Item("b56").ToString
            k57 = Dt2.Rows(0).Item("b57").ToString
            k58 = Dt2.Rows(0).Item("b58").ToString
            k59 = Dt2.Rows(0).Item("b59").ToString
            k60 = Dt2.Rows(0).Item("b60").ToString
            K61 = Dt2.Rows(0).Item("b61").ToString
            K62 = Dt2.Rows(0).Item("b62").ToString
            K63 = Dt2.Rows(0).Item("b63").ToString
            K64 = Dt2.Rows(0).Item("b64").ToString
            K65 = Dt2.Rows(0).Item("b65").ToString
            K66 = Dt2.Rows(0).Item("b66").ToString
            k67 = Dt2.Rows(0).Item("b67").ToString
            k68 = Dt2.Rows(0).Item("b68").ToString
            k69 = Dt2.Rows(0).Item("b69").ToString
            k70 = Dt2.Rows(0).Item("b70").ToString
            k71 = Dt2.Rows(0).Item("b71").ToString
            k72 = Dt2.Rows(0).Item("b72").ToString
            k73 = Dt2.Rows(0).Item("b73").ToString
            k74 = Dt2.Rows(0).Item("b74").ToString
            k75 = Dt2.Rows(0).Item("b75").ToString
            k76 = Dt2.Rows(0).Item("b76").ToString
            k77 = Dt2.Rows(0).Item("b77").ToString
            k78 = Dt2.Rows(0).Item("b78").ToString
            k79 = Dt2.Rows(0).Item("b79").ToString
            k80 = Dt2.Rows(0).Item("b80").ToString
            K81 = Dt2.Rows(0).Item("b81").ToString
            K82 = Dt2.Rows(0).Item("b82").ToString
            K83 = Dt2.Rows(0).Item("b83").ToString
            K84 = Dt2.Rows(0).Item("b84").ToString
            K85 = Dt2.Rows(0).Item("b85").ToString
            K86 = Dt2.Rows(0).Item("b86").ToString
            k87 = Dt2.Rows(0).Item("b87").ToString
            k88 = Dt2.Rows(0).Item("b88").ToString
            k89 = Dt2.Rows(0).Item("b89").ToString
            k90 = Dt2.Rows(0).Item("b90").ToString
            k91 = Dt2.Rows(0).Item("b91").ToString
            k92 = Dt2.Rows(0).Item("b92").ToString
            k93 = Dt2.Rows(0).Item("b93").ToString
            k94 = Dt2.Rows(0).Item("b94").ToString
            k95 = Dt2.Rows(0).Item("b95").ToString
            k96 = Dt2.Rows(0).Item("b96").ToString
            k97 = Dt2.Rows(0).Item("b97").ToString
            k98 = Dt2.Rows(0).Item("b98").ToString
            k99 = Dt2.Rows(0).Item("b99").ToString
            k100 = Dt2.Rows(0).Item("b100").ToString
            K101 = Dt2.Rows(0).Item("b101").ToString
            K102 = Dt2.Rows(0).Item("b102").ToString
            K103 = Dt2.Rows(0).Item("b103").ToString
            K104 = Dt2.Rows(0).Item("b104").ToString
            K105 = Dt2.Rows(0).Item("b105").ToString
            K106 = Dt2.Rows(0).Item("b106").ToString
            k107 = Dt2.Rows(0).Item("b107").ToString
            k108 = Dt2.Rows(0).Item("b108").ToString
            k109 = Dt2.Rows(0).Item("b109").ToString
            k110 = Dt2.Rows(0).Item("b110").ToString
            k111 = Dt2.Rows(0).Item("b111").ToString
            k112 = Dt2.Rows(0).Item("b112").ToString
            k113 = Dt2.Rows(0).Item("b113").ToString
            k114 = Dt2.Rows(0).Item("b114").ToString
        End If


        Finally
        ' One connection serves both reads, so it stays open until the keyboard settings are
        ' loaded, and it is closed on every path.
        StyleManagerS1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the in-memory centimetre values for t1 to t12 back into viewForm, then multiplies the
    ''' same variables by TwipCm so that callers continue with twips. It must be called only while
    ''' the variables hold centimetres, as in StartM's twips branch. A second call would store twips
    ''' as centimetres.
    ''' </summary>
    Public Function SaveTanzimatToCm()
        Dim Upd1 As New OleDbConnection
        Upd1.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Application.StartupPath & Bank
        Upd1.Open()
        Dim UpdCmd1 As New OleDbCommand
        UpdCmd1.Connection = Upd1
        ' The UPDATE has no WHERE clause, so every viewForm row receives the same 48 values (four
        ' each for t1 to t12).
        UpdCmd1.CommandText = "update viewForm set t1Top=@t1Top, t1Left=@t1Left, t1Width=@t1Width, t1Heigth=@t1Heigth, t2Top=@t2Top, t2Left=@t2Left, t2Width=@t2Width, t2Heigth=@t2Heigth, t3Top=@t3Top, t3Left=@t3Left, t3Width=@t3Width, t3Heigth=@t3Heigth, t4Top=@t4Top, t4Left=@t4Left, t4Width=@t4Width, t4Heigth=@t4Heigth, t5Top=@t5Top, t5Left=@t5Left, t5Width=@t5Width, t5Heigth=@t5Heigth, t6Top=@t6Top, t6Left=@t6Left, t6Width=@t6Width, t6Heigth=@t6Heigth, t7Top=@t7Top, t7Left=@t7Left, t7Width=@t7Width, t7Heigth=@t7Heigth, t8Top=@t8Top, t8Left=@t8Left, t8Width=@t8Width, t8Heigth=@t8Heigth, t9Top=@t9Top, t9Left=@t9Left, t9Width=@t9Width, t9Heigth=@t9Heigth, t11Top=@t11Top, t11Left=@t11Left, t11Width=@t11Width, t11Heigth=@t11Heigth, t12Top=@t12Top, t12Left=@t12Left, t12Width=@t12Width, t12Heigth=@t12Heigth, t10Top=@t10Top, t10Left=@t10Left, t10Width=@t10Width, t10Heigth=@t10Heigth"
        ' Jet's OLE DB provider binds parameters by position, not by name. The AddWithValue calls
        ' must therefore follow the placeholder order in the SQL above: t1 to t9, then t11 and
        ' t12, then t10.
        UpdCmd1.Parameters.AddWithValue("@t1Top", t1Topp)
        UpdCmd1.Parameters.AddWithValue("@t1Left", t1Leftt)
        UpdCmd1.Parameters.AddWithValue("@t1Width", t1Widthh)
        UpdCmd1.Parameters.AddWithValue("@t1Heigth", t1Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t2Top", t2Topp)
        UpdCmd1.Parameters.AddWithValue("@t2Left", t2Leftt)
        UpdCmd1.Parameters.AddWithValue("@t2Width", t2Widthh)
        UpdCmd1.Parameters.AddWithValue("@t2Heigth", t2Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t3Top", t3Topp)
        UpdCmd1.Parameters.AddWithValue("@t3Left", t3Leftt)
        UpdCmd1.Parameters.AddWithValue("@t3Width", t3Widthh)
        UpdCmd1.Parameters.AddWithValue("@t3Heigth", t3Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t4Top", t4Topp)
        UpdCmd1.Parameters.AddWithValue("@t4Left", t4Leftt)
        UpdCmd1.Parameters.AddWithValue("@t4Width", t4Widthh)
        UpdCmd1.Parameters.AddWithValue("@t4Heigth", t4Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t5Top", t5Topp)
        UpdCmd1.Parameters.AddWithValue("@t5Left", t5Leftt)
        UpdCmd1.Parameters.AddWithValue("@t5Width", t5Widthh)
        UpdCmd1.Parameters.AddWithValue("@t5Heigth", t5Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t6Top", t6Topp)
        UpdCmd1.Parameters.AddWithValue("@t6Left", t6Leftt)
        UpdCmd1.Parameters.AddWithValue("@t6Width", t6Widthh)
        UpdCmd1.Parameters.AddWithValue("@t6Heigth", t6Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t7Top", t7Topp)
        UpdCmd1.Parameters.AddWithValue("@t7Left", t7Leftt)
        UpdCmd1.Parameters.AddWithValue("@t7Width", t7Widthh)
        UpdCmd1.Parameters.AddWithValue("@t7Heigth", t7Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t8Top", t8Topp)
        UpdCmd1.Parameters.AddWithValue("@t8Left", t8Leftt)
        UpdCmd1.Parameters.AddWithValue("@t8Width", t8Widthh)
        UpdCmd1.Parameters.AddWithValue("@t8Heigth", t8Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t9Top", t9Topp)
        UpdCmd1.Parameters.AddWithValue("@t9Left", t9Leftt)
        UpdCmd1.Parameters.AddWithValue("@t9Width", t9Widthh)
        UpdCmd1.Parameters.AddWithValue("@t9Heigth", t9Heigthh)
        'orientionn
        UpdCmd1.Parameters.AddWithValue("@t11Top", t11Topp)
        UpdCmd1.Parameters.AddWithValue("@t11Left", t11Leftt)
        UpdCmd1.Parameters.AddWithValue("@t11Width", t11Widthh)
        UpdCmd1.Parameters.AddWithValue("@t11Heigth", t11Heigthh)
        UpdCmd1.Parameters.AddWithValue("@t12Top", t12Topp)
        UpdCmd1.Parameters.AddWithValue("@t12Left", t12Leftt)
        UpdCmd1.Parameters.AddWithValue("@t12Width", t12Widthh)
        UpdCmd1.Parameters.AddWithValue("@t12Heigth", t12Heigthh)
        'kod dastresi
        UpdCmd1.Parameters.AddWithValue("@t10Top", t10Topp)
        UpdCmd1.Parameters.AddWithValue("@t10Left", t10Leftt)
        UpdCmd1.Parameters.AddWithValue("@t10Width", t10Widthh)
        UpdCmd1.Parameters.AddWithValue("@t10Heigth", t10Heigthh)
        UpdCmd1.ExecuteNonQuery()
        Upd1.Close()
        UpdCmd1.Dispose()
        Upd1.Dispose()

        ' The conversion happens only after the database write, so the database keeps centimetres
        ' while the variables return to twips. Each variable is multiplied exactly once, even
        ' though t3 comes after t6 in this list.
        t1Topp = t1Topp * TwipCm
        t1Leftt = t1Leftt * TwipCm
        t1Widthh = t1Widthh * TwipCm
        t1Heigthh = t1Heigthh * TwipCm
        t2Topp = t2Topp * TwipCm
        t2Leftt = t2Leftt * TwipCm
        t2Widthh = t2Widthh * TwipCm
        t2Heigthh = t2Heigthh * TwipCm
        t4Topp = t4Topp * TwipCm
        t4Leftt = t4Leftt * TwipCm
        t4Widthh = t4Widthh * TwipCm
        t4Heigthh = t4Heigthh * TwipCm
        t5Topp = t5Topp * TwipCm
        t5Leftt = t5Leftt * TwipCm
        t5Widthh = t5Widthh * TwipCm
        t5Heigthh = t5Heigthh * TwipCm
        t6Topp = t6Topp * TwipCm
        t6Leftt = t6Leftt * TwipCm
        t6Widthh = t6Widthh * TwipCm
        t6Heigthh = t6Heigthh * TwipCm
        t3Topp = t3Topp * TwipCm
        t3Leftt = t3Leftt * TwipCm
        t3Widthh = t3Widthh * TwipCm
        t3Heigthh = t3Heigthh * TwipCm
        t7Topp = t7Topp * TwipCm
        t7Leftt = t7Leftt * TwipCm
        t7Widthh = t7Widthh * TwipCm
        t7Heigthh = t7Heigthh * TwipCm
        t8Topp = t8Topp * TwipCm
        t8Leftt = t8Leftt * TwipCm
        t8Widthh = t8Widthh * TwipCm
        t8Heigthh = t8Heigthh * TwipCm
        t9Topp = t9Topp * TwipCm
        t9Leftt = t9Leftt * TwipCm
        t9Widthh = t9Widthh * TwipCm
        t9Heigthh = t9Heigthh * TwipCm
        't orien
        t11Topp = t11Topp * TwipCm
        t11Leftt = t11Leftt * TwipCm
        t11Widthh = t11Widthh * TwipCm
        t11Heigthh = t11Heigthh * TwipCm
        t12Topp = t12Topp * TwipCm
        t12Leftt = t12Leftt * TwipCm
        t12Widthh = t12Widthh * TwipCm
        t12Heigthh = t12Heigthh * TwipCm
        't kod dast..
        t10Topp = t10Topp * TwipCm
        t10Leftt = t10Leftt * TwipCm
        t10Widthh = t10Widthh * TwipCm
        t10Heigthh = t10Heigthh * TwipCm
        Debug.Print("Save Cm Tanzimat Aval")
    End Function
    ''' <summary>
    ''' The timer is disabled before StartM runs, so StartM runs once, even when it throws.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        StartM()
    End Sub

    ''' <summary>
    ''' Performs the same check as Logo_Load: it counts processes with this module's name, and if
    ''' another copy is running it shows an information box and stops the application with End.
    ''' </summary>
    Private Sub notDoubelStart()
        Dim CurrentProcess As String = _
        System.Diagnostics.Process.GetCurrentProcess.MainModule.ModuleName
        Dim CurrentProcessByName As String = _
        System.IO.Path.GetFileNameWithoutExtension(CurrentProcess)
        Dim Pro() As Process = System.Diagnostics.Process.GetProcessesByName( _
        CurrentProcessByName)
        If Pro.Length > 1 Then
            DevComponents.DotNetBar.MessageBoxEx.Show("نسخه دیگری از نرم افزار در حال اجرا می باشد", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
        Else

        End If

    End Sub

End Class

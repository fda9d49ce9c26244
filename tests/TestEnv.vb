Imports System.IO
Imports System.Threading

<Assembly: AssemblyFixture(GetType(Karshenasi.Tests.UiFixture))>

''' <summary>
''' Runs every test body on one thread with a message loop, as the program's forms expect, gives
''' each test a fresh copy of the database and pictures, and answers the message boxes a job shows.
''' </summary>
Friend Module TestEnv
    Private host As Control
    Private uiThread As Thread

    ''' <summary>The program's default form instances (My.Forms).</summary>
    Public ReadOnly Property Forms As Karshenasi.My.MyProject.MyForms
        Get
            Return Karshenasi.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly Property Dir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Runs action on the forms' thread and rethrows what it throws.</summary>
    Public Sub OnUi(ByVal action As Action)
        If host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            uiThread = New Thread(Sub()
                                    host = New Control()
                                    host.CreateControl()
                                    ready.Set()
                                    Application.Run()
                                End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Ends the forms' thread, so that Mono's shutdown finds no thread to abort.</summary>
    Public Sub StopUi()
        If host Is Nothing Then Return
        host.BeginInvoke(New Action(AddressOf Application.ExitThread))
        uiThread.Join(5000)
    End Sub

    ''' <summary>
    ''' Closes the forms an earlier test left open (Main is only hidden: closing it ends the
    ''' program) and restores the shipped database and Tasavir folder.
    ''' </summary>
    Public Sub Fresh()
        OnUi(Sub()
                 Karshenasi.Variabalss.virayesh = False
                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                     If TypeOf f Is Karshenasi.Main Then f.Hide() Else f.Close()
                 Next
             End Sub)
        File.Copy(Path.Combine(Dir, "Karshenasi.clean.mdb"), Path.Combine(Dir, "Karshenasi.mdb"), True)
        Dim pics As String = Path.Combine(Dir, "Tasavir")
        If Directory.Exists(pics) Then Directory.Delete(pics, True)
        Directory.CreateDirectory(pics)
        File.Copy(Path.Combine(Dir, "ImgA.clean.jpg"), Path.Combine(pics, "ImgA.jpg"))
    End Sub

    ''' <summary>Shows a new splash and lets the start run until it routes to the activation form.</summary>
    Public Sub Start()
        Forms.Logo = Nothing
        Forms.Logo.Show()
        Dim until As Date = Now.AddSeconds(10)
        Do While OpenForm(Of Karshenasi.frmFaalsazi)() Is Nothing AndAlso Now < until
            Pump(100)
        Loop
        Assert.NotNull(OpenForm(Of Karshenasi.frmFaalsazi)())
    End Sub

    ''' <summary>The start, then Main as the program shows it once activated.</summary>
    Public Sub StartMain()
        Start()
        Forms.frmFaalsazi.Close()
        Forms.Main.Show()
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as the mouse or keyboard would.</summary>
    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Types text into a combo box through its edit box, as the keyboard does: under Mono the key
    ''' press there leaves no item selected without raising SelectedIndexChanged.
    ''' </summary>
    Public Sub TypeInto(ByVal box As ComboBox, ByVal text As String)
        Dim edit As TextBox = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
        Raise(edit, "OnKeyPress", New KeyPressEventArgs(text(0)))
        edit.Text = text
    End Sub

    ''' <summary>Lets the forms' timers and painting run for the given time.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs action on the forms' thread, answering each message box it shows with answer, and
    ''' returns the texts of those boxes.
    ''' </summary>
    Public Function Boxes(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        OnUi(Sub()
                 Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                 AddHandler timer.Tick, Sub()
                                            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                                    Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                    texts.Add(If(field Is Nothing, f.Text, field.GetValue(f).ToString()))
                                                    f.DialogResult = answer
                                                End If
                                            Next
                                        End Sub
                 timer.Start()
                 Try
                     action()
                 Finally
                     timer.Stop()
                 End Try
             End Sub)
        Return texts
    End Function

    ''' <summary>Rows of a query against the program's database, its ? taking values in order.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Dir, "Karshenasi.mdb"))
        Dim cm As New Mono.Data.Sqlite.SqliteCommand(sql, cn)
        For Each v In values
            cm.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
        Next
        Dim t As New DataTable
        cn.Open()
        t.Load(cm.ExecuteReader)
        cn.Close()
        Return t
    End Function

    ''' <summary>An open form of the given type, or Nothing.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
    End Function
End Module

''' <summary>Stops the forms' thread after the last test.</summary>
Public NotInheritable Class UiFixture
    Implements IDisposable
    Public Sub Dispose() Implements IDisposable.Dispose
        StopUi()
    End Sub
End Class

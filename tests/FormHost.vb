''' <summary>
''' Test helper: runs the program's Form1 on one UI thread with a message loop, in a fresh folder
''' that holds IdolDB.accdb and PotentialDB.accdb made from the shipped SQL, and answers the
''' dialogs a job shows.
''' </summary>
Public Class FormHost
    Implements IDisposable

    Private Shared Marshal As Control
    Private Shared ReadOnly Started As New Object()

    Public ReadOnly Folder As String
    Public Form As CGCalc.Form1
    ''' <summary>The captions and texts of the dialogs answered so far.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    ''' <summary>The button that answers the next dialogs (OK by default).</summary>
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents DialogTimer As System.Windows.Forms.Timer

    ''' <summary>Makes the data folder (with the files given as name and text) and shows Form1 there.</summary>
    Public Sub New(Optional files As Dictionary(Of String, String) = Nothing, Optional show As Boolean = True)
        Folder = Path.Combine(Path.GetTempPath(), "cgcalc-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Dim here As String = Path.GetDirectoryName(GetType(FormHost).Assembly.Location)
        For Each db In {"IdolDB", "PotentialDB"}
            MakeDatabase(Path.Combine(here, db & ".sql"), Path.Combine(Folder, db & ".accdb"))
        Next
        If files IsNot Nothing Then
            For Each f In files
                File.WriteAllText(Path.Combine(Folder, f.Key), f.Value, Text.Encoding.GetEncoding(932))
            Next
        End If
        Environment.CurrentDirectory = Folder
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Run(Sub()
                DialogTimer = New System.Windows.Forms.Timer() With {.Interval = 50, .Enabled = True}
                If show Then
                    Form = New CGCalc.Form1()
                    Form.Show()
                    Application.DoEvents()
                End If
            End Sub)
    End Sub

    Public Shared Sub MakeDatabase(sqlFile As String, dbFile As String)
        File.Delete(dbFile)
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("sqlite3", """" & dbFile & """") With {.UseShellExecute = False, .RedirectStandardInput = True}
        p.Start()
        p.StandardInput.Write(File.ReadAllText(sqlFile))
        p.StandardInput.Close()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3 failed on " & sqlFile)
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Shared Sub Run(action As Action)
        SyncLock Started
            If Marshal Is Nothing Then
                Dim ready As New ManualResetEvent(False)
                Dim t As New Thread(Sub()
                                        Marshal = New Control()
                                        Marshal.CreateControl()
                                        Dim h = Marshal.Handle
                                        ready.Set()
                                        Application.Run()
                                    End Sub)
                t.IsBackground = True
                t.SetApartmentState(ApartmentState.STA)
                t.Start()
                ready.WaitOne()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Marshal.Invoke(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               err = ex
                           End Try
                       End Sub)
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>Closes every dialog that opens while a job runs, with the button of Answer.</summary>
    Private Sub DialogTimer_Tick(sender As Object, e As EventArgs) Handles DialogTimer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f Is Form OrElse Not f.Modal Then Continue For
            Dialogs.Add(f.Text & ":" & DialogText(f))
            Dim button = AllControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = Answer)
            If button IsNot Nothing Then
                button.PerformClick()
            Else
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Private Shared Function DialogText(f As Form) As String
        ' Mono's message box keeps its text in a private field rather than in a control.
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field IsNot Nothing, CStr(field.GetValue(f)), String.Join(" ", AllControls(f).Select(Function(c) c.Text)))
    End Function

    Public Shared Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d In AllControls(c)
                Yield d
            Next
        Next
    End Function

    ''' <summary>Lets the UI thread handle its pending messages.</summary>
    Public Sub Pump()
        Run(Sub() Application.DoEvents())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                DialogTimer.Dispose()
                If Form IsNot Nothing AndAlso Not Form.IsDisposed Then
                    Form.Dispose()
                End If
            End Sub)
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

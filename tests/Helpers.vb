Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'''<summary>Shared setup: a fresh k3d.mdb from the shipped k3d.sql, and fresh default forms.</summary>
Module Helpers
    Public ReadOnly Db As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "k3d.mdb")

    '''<summary>A fresh database and a new start of the main window, as the program makes it.</summary>
    Public Function NewFm1(Optional ByVal freshDb As Boolean = True) As k3d.Fm1
        If freshDb Then NewDb() Else NewStart()
        Dim f As k3d.Fm1 = k3d.My.MyProject.Forms.Fm1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    '''<summary>Runs one query on k3d.mdb and returns its first value.</summary>
    Public Function DbValue(ByVal sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & Db)
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    '''<summary>A new start of the program: its windows are made anew when next used.</summary>
    Public Sub NewStart()
        k3d.My.MyProject.Forms.data = Nothing
        k3d.My.MyProject.Forms.Fm1 = Nothing
    End Sub

    Public Sub NewDb()
        NewStart()
        If IO.File.Exists(Db) Then IO.File.Delete(Db)
        DbValue(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "k3d.sql")))
    End Sub
End Module

'''<summary>
'''Answers the modal windows that the code under test opens (a MsgBox or a dialog), from a timer
'''on the UI thread as a user would: each is handed to onForm (posted, so that a window it opens
'''is answered too); by default OK presses the
'''window's accept button and any other result closes it with that result. Returns the texts of the message boxes, one per line.
'''</summary>
Module Answers
    Public Function Answer(ByVal act As Action, Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal onForm As Action(Of Form) = Nothing) As String
        Dim said As New List(Of String), seen As New List(Of Form)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If Not f.Modal OrElse Not f.Visible OrElse seen.Contains(f) Then Continue For
                                   seen.Add(f)
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       said.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                   End If
                                   If onForm IsNot Nothing Then
                                       f.BeginInvoke(onForm, f)
                                   ElseIf result = DialogResult.OK AndAlso f.AcceptButton IsNot Nothing Then
                                       f.AcceptButton.PerformClick()
                                   Else
                                       f.DialogResult = result
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop() : t.Dispose()
        End Try
        Return String.Join(vbLf, said)
    End Function
End Module

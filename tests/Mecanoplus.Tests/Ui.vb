Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one user-interface thread, as the program does (its default form
''' instances belong to the thread that makes them), on a fresh data file made from database.sql.
''' While a test's action runs, a timer answers the modal boxes: message boxes with Reponse (their
''' texts go to Messages), file dialogs with the next entry of Fichiers, colour dialogs with Couleur.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public Reponse As DialogResult = DialogResult.Yes
    Public ReadOnly Fichiers As New Queue(Of String)
    Public Couleur As Drawing.Color = Drawing.Color.SteelBlue
    Public ReadOnly Donnees As String = IO.Path.Combine(IO.Path.GetTempPath(), "mecanoplus-tests-" & Guid.NewGuid().ToString("N") & ".accdb")

    Private pompe As Control

    Private Sub Demarrer()
        SqliteConnection.CreateFile(Donnees)
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "database.sql")))
        Dim pret As New ManualResetEvent(False)
        Dim fil As New Thread(Sub()
                                  pompe = New Control()
                                  Dim poignee As IntPtr = pompe.Handle
                                  Dim minuteur As New Windows.Forms.Timer With {.Interval = 50}
                                  AddHandler minuteur.Tick, AddressOf Repondre
                                  minuteur.Start()
                                  Settings.datasource = Donnees
                                  pret.Set()
                                  Windows.Forms.Application.Run()
                              End Sub)
        fil.SetApartmentState(ApartmentState.STA)
        fil.IsBackground = True
        fil.Start()
        pret.WaitOne()
    End Sub

    ''' <summary>Runs the action on the user-interface thread and gives back its exception.</summary>
    Public Sub Run(action As Action)
        If pompe Is Nothing Then Demarrer()
        Dim erreur As Exception = Nothing
        pompe.Invoke(New Action(Sub()
                                    Try
                                        action()
                                    Catch ex As Exception
                                        erreur = ex
                                    End Try
                                End Sub))
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    ''' <summary>A fresh start for a test: no open form, no message, the settings' defaults with the given role, and the listed tables emptied.</summary>
    Public Sub Reset(role As String, ParamArray tables() As String)
        Run(Sub()
                For Each ouvert As Form In Windows.Forms.Application.OpenForms.Cast(Of Form)().ToArray()
                    ouvert.Dispose()
                Next
                Settings.Reset()
                Settings.datasource = Donnees
                Settings.role = role
                Settings.Connected_user = "admin"
            End Sub)
        For Each table In tables
            Sql("DELETE FROM [" & table & "]")
        Next
        Messages.Clear()
        Fichiers.Clear()
        Reponse = DialogResult.Yes
    End Sub

    ''' <summary>SQL on the test data file, beside the program; the first column of the first row.</summary>
    Public Function Sql(requete As String, ParamArray valeurs() As Object) As Object
        Using lien As New SqliteConnection("Data Source=" & Donnees)
            lien.Open()
            Using cmd As New SqliteCommand(requete, lien)
                For Each valeur In valeurs
                    cmd.Parameters.Add(New SqliteParameter With {.Value = valeur})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs the action while the table is missing from the data file (renamed, then named back).</summary>
    Public Sub SansLaTable(table As String, action As Action)
        Sql("ALTER TABLE [" & table & "] RENAME TO [" & table & "_absente]")
        Try
            action()
        Finally
            Sql("ALTER TABLE [" & table & "_absente] RENAME TO [" & table & "]")
        End Try
    End Sub

    ''' <summary>Types the text into the box, key by key, as a user does.</summary>
    Public Sub Taper(boite As TextBox, texte As String)
        For Each c As Char In texte
            Dim touche As New KeyPressEventArgs(c)
            Declencher(boite, "OnKeyPress", touche)
            If Not touche.Handled Then boite.AppendText(c)
        Next
    End Sub

    ''' <summary>The rows that the grid shows (its blank new row aside), each as the named cells joined by a space.</summary>
    Public Function Lignes(grille As DataGridView, ParamArray colonnes() As String) As String()
        Return grille.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(" ", colonnes.Select(Function(c) CStr(r.Cells(c).Value)))).ToArray()
    End Function

    ''' <summary>Raises one of the control's events (OnLeave, OnCellDoubleClick ...) as the user's action does.</summary>
    Public Sub Declencher(controle As Control, methode As String, args As EventArgs)
        controle.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(controle, {args})
    End Sub

    Private Sub Repondre(sender As Object, e As EventArgs)
        For Each ouvert As Form In Windows.Forms.Application.OpenForms.Cast(Of Form)().ToArray()
            Dim type As Type = ouvert.GetType()
            If type.Name = "MessageBoxForm" Then
                Messages.Add(CStr(type.GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ouvert)))
                ouvert.DialogResult = Reponse
            ElseIf GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic).IsInstanceOfType(ouvert) Then
                Dim boite As Object = type.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(ouvert)
                If TypeOf boite Is FileDialog AndAlso ApercusEnCours(boite) Then
                ElseIf TypeOf boite Is FileDialog AndAlso Fichiers.Count > 0 Then
                    CType(Champ(GetType(FileDialog), boite, "fileNameComboBox"), ComboBox).Text = Fichiers.Dequeue()
                    GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(boite, {Nothing, EventArgs.Empty})
                ElseIf TypeOf boite Is ColorDialog Then
                    CType(Champ(GetType(ColorDialog), boite, "selectedColorPanel"), Panel).BackColor = Couleur
                    GetType(ColorDialog).GetMethod("OnClickOkButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(boite, {Nothing, EventArgs.Empty})
                Else
                    ouvert.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub

    ' Mono draws the thumbnails of a file dialog's images on a thread that holds a lock while it
    ' waits for this thread, and closing the dialog takes that lock: both would wait for ever. So the
    ' thumbnails are stopped first, and the dialog is answered at a later tick, once the lock is free.
    Private Function ApercusEnCours(boite As FileDialog) As Boolean
        Dim vue As Object = Champ(GetType(FileDialog), boite, "mwfFileView")
        Dim apercus As Object = Champ(vue.GetType(), vue, "thumbCreator")
        If apercus Is Nothing Then Return False
        Dim arret As FieldInfo = apercus.GetType().GetField("stopped", BindingFlags.NonPublic Or BindingFlags.Instance)
        If Not CBool(arret.GetValue(apercus)) Then
            arret.SetValue(apercus, True)
            Return True
        End If
        Dim verrou As Object = Champ(apercus.GetType(), apercus, "lockobject")
        If Not Monitor.TryEnter(verrou) Then Return True
        Monitor.Exit(verrou)
        Return False
    End Function

    Private Function Champ(type As Type, objet As Object, nom As String) As Object
        Return type.GetField(nom, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(objet)
    End Function
End Module

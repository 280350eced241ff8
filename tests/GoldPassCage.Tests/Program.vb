Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one thread, where the program's default form instances live (My.Forms keeps them
''' per thread), and starts the program there as its own start does.
''' </summary>
Module Program
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    Public ReadOnly Property DataFolder As String = My.Application.Info.DirectoryPath

    ''' <summary>Runs the body on the program's thread and passes on what it throws.</summary>
    Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            uiThread = New Thread(Sub()
                                      ' The program's start takes the user from Windows authentication.
                                      Thread.CurrentPrincipal = New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent())
                                      For Each a In work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>When the dialog next shows, acts on it as a person would.</summary>
    Sub Answer(Of T As Form)(ByVal dialog As T, ByVal act As Action(Of T))
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      RemoveHandler dialog.Shown, handler
                      dialog.BeginInvoke(act, dialog)
                  End Sub
        AddHandler dialog.Shown, handler
    End Sub

    ''' <summary>Closes the next message box and gives back its text.</summary>
    Function NextMessage() As Func(Of String)
        Dim text As String = Nothing
        Answer(MyProject.Forms.form_msgbox, Sub(box)
                                                text = box.lbl_msgbox.Text
                                                box.KryptonButton1.PerformClick()
                                            End Sub)
        Return Function() text
    End Function

    ''' <summary>
    ''' Runs the action and closes every message box that shows meanwhile, whichever window it is (Application.Exit
    ''' closes the open ones and makes new ones); gives back their texts.
    ''' </summary>
    Function ClosingMessages(ByVal act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.OfType(Of form_msgbox)().ToList()
                                            texts.Add(box.lbl_msgbox.Text)
                                            box.KryptonButton1.PerformClick()
                                        Next
                                    End Sub
            act()
        End Using
        Return texts
    End Function

    ''' <summary>Raises a timer's Tick as the timer itself does.</summary>
    Sub Tick(ByVal timer As Windows.Forms.Timer)
        GetType(Windows.Forms.Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action while xdg-open hands addresses to a $BROWSER that only makes a folder named by the
    ''' address; gives back whether this address got there within 5 seconds.
    ''' </summary>
    Function HandedOn(ByVal address As String, ByVal act As Action) As Boolean
        Dim opened = Path.Combine(Path.GetTempPath(), "gpc-browser" & Now.Ticks)
        Environment.SetEnvironmentVariable("BROWSER", "mkdir -p " & opened & "/%s")
        act()
        Environment.SetEnvironmentVariable("BROWSER", Nothing)
        Dim arrived = SpinWait.SpinUntil(Function() Directory.Exists(Path.Combine(opened, address.Replace("//", "/"))), 5000)
        If arrived Then Directory.Delete(opened, True)
        Return arrived
    End Function

    ''' <summary>A first start in an empty data folder: the master password is set and the main window opens.</summary>
    Function FirstStart(ByVal password As String) As form_general
        MyProject.Forms.form_general = Nothing
        Dim userFolder = Path.Combine(DataFolder, MyProject.User.Name.Split("\"c)(0))
        If Directory.Exists(userFolder) And userFolder <> DataFolder Then Directory.Delete(userFolder, True)
        File.Delete(Path.Combine(DataFolder, "pass.dll"))
        File.Delete(Path.Combine(DataFolder, "prinote.dll"))
        Answer(MyProject.Forms.form_login_create, Sub(dialog)
                                                      dialog.tbPass1.Text = password
                                                      dialog.tbPass2.Text = password
                                                      dialog.KryptonButton1.PerformClick()
                                                  End Sub)
        Dim main = MyProject.Forms.form_general
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>A later start: the master password is typed into the login and the main window opens.</summary>
    Function NextStart(ByVal password As String) As form_general
        MyProject.Forms.form_general = Nothing
        Answer(MyProject.Forms.form_login, Sub(login)
                                               login.tbHesloProVstup.Text = password
                                               login.KryptonButton1.PerformClick()
                                           End Sub)
        Dim main = MyProject.Forms.form_general
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>A new entry filled in on the edit page and saved; gives back what the save says.</summary>
    Function SaveNewEntry(ByVal main As form_general, ByVal title As String, ByVal user As String, ByVal password As String,
                          ByVal category As String, Optional ByVal url As String = "", Optional ByVal comment As String = "") As String
        main.btnNew.PerformClick()
        main.tbEditTitle.Text = title
        main.tbEditUrl.Text = url
        main.tbEditUsername.Text = user
        main.tbEditPassword.Text = password
        main.tbEditPassword2.Text = password
        main.tbEditComment.Text = comment
        main.cbEditSection.Text = category
        Dim saved = NextMessage()
        main.btnEditUložitZměny.PerformClick()
        Return saved()
    End Function
End Module

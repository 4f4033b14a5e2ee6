Imports System.Drawing
Imports System.Globalization
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game through the program's own default form instances, as a player would: a
''' control is clicked only while it is shown and enabled, and the forms' timers run on the
''' message loop while a step is awaited.
''' </summary>
Friend Module Play

    ''' <summary>The twelve values in tile order, as the player types them.</summary>
    Friend ReadOnly Values As String() = {"Ελευθερία", "Δικαιοσύνη", "Ισότητα", "Εκπαίδευση", "Διαφορετικότητα", "Ανθρώπινα Δικαιώματα", "Συνύπαρξη", "Ειρήνη", "Αγάπη", "Ασφάλεια", "Αλληλεγγύη", "Ελεύθερη Μετακίνηση"}

    Friend ReadOnly Property Forms As Global.ModernOdyssey.My.MyProject.MyForms
        Get
            Return Global.ModernOdyssey.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Click(control As Control)
        If control.Visible AndAlso control.Enabled Then
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        End If
    End Sub

    Friend Function WaitUntil(condition As Func(Of Boolean), Optional seconds As Integer = 30) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Return condition()
    End Function

    Private Sub NewForms()
        Forms.lvl2 = Nothing
        Forms.Form_refuge = Nothing
        Forms.Form_intro = Nothing
    End Sub

    ''' <summary>
    ''' Starts the program through My.Application, runs a step once its first form is up, and
    ''' returns True when the program then ends by itself; after ten seconds its forms are closed.
    ''' </summary>
    Friend Function RunProgram(onStart As Action) As Boolean
        NewForms()
        Dim started = False, endedByItself = True
        Dim guard As New Timer With {.Interval = 10000}
        AddHandler guard.Tick, Sub()
                                   endedByItself = False
                                   For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                                       form.Close()
                                   Next
                               End Sub
        Dim onIdle As EventHandler = Sub()
                                         If Not started AndAlso Application.OpenForms.Count > 0 Then
                                             started = True
                                             guard.Start()
                                             onStart()
                                         End If
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            Global.ModernOdyssey.My.MyProject.Application.Run(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
            guard.Dispose()
        End Try
        Return endedByItself
    End Function

    ''' <summary>Opens a new intro screen, as the program's start does, and picks a character.</summary>
    Friend Function PickCharacter(Optional picture As String = "PictureBox2") As Global.ModernOdyssey.Form_refuge
        NewForms()
        Forms.Form_intro.Show()
        Click(CType(Forms.Form_intro.Controls(picture), Control))
        Return Forms.Form_refuge
    End Function

    ''' <summary>Reads the introduction to its end: Έναρξη, then the typewriting.</summary>
    Friend Function ReadIntro(Optional picture As String = "PictureBox2") As Global.ModernOdyssey.Form_refuge
        Dim game = PickCharacter(picture)
        Click(game.btn_Start)
        Assert.True(WaitUntil(Function() game.btn_typewriting_ok.Visible))
        Return game
    End Function

    ''' <summary>Plays the introduction through, then ΠΑΙΞΕ, and waits for the board.</summary>
    Friend Function StartRound(Optional picture As String = "PictureBox2") As Global.ModernOdyssey.Form_refuge
        Dim game = ReadIntro(picture)
        Click(game.btn_typewriting_ok)
        Assert.True(WaitUntil(Function() game.Button1.Visible))
        Click(game.Button1)
        Assert.True(WaitUntil(Function() game.Values_answer_btn.Visible))
        Return game
    End Function

    Friend Function Tile(game As Global.ModernOdyssey.Form_refuge, number As Integer) As PictureBox
        Return CType(game.Controls("Value" & number & "_pic"), PictureBox)
    End Function

    ''' <summary>Picks a tile, asks for its second and third clues as needed, and answers.</summary>
    Friend Sub Solve(game As Global.ModernOdyssey.Form_refuge, number As Integer, Optional clues As Integer = 1, Optional answer As String = Nothing)
        Click(Tile(game, number))
        If clues >= 2 Then Click(game.Value2_que)
        If clues = 3 Then Click(game.Value3_que)
        game.Value_answer_txt.Text = If(answer, Values(number - 1))
        Click(game.Values_answer_btn)
    End Sub

    ''' <summary>Counts how often a label is shown while its blink timer runs.</summary>
    Friend Function Blinks(label As Label, timer As Timer) As Integer
        Dim count = 0, wasShown = label.Visible
        WaitUntil(Function()
                      If label.Visible AndAlso Not wasShown Then count += 1
                      wasShown = label.Visible
                      Return Not timer.Enabled
                  End Function)
        Return If(label.Visible, -1, count)
    End Function

    ''' <summary>The name of the resource image that a picture shows, found by its content.</summary>
    Friend Function Shown(picture As PictureBox) As String
        Dim resources = Global.ModernOdyssey.My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, True)
        For Each entry As DictionaryEntry In resources
            If TypeOf entry.Value Is Bitmap AndAlso Content(CType(entry.Value, Image)) = Content(picture.Image) Then Return CStr(entry.Key)
        Next
        Return Nothing
    End Function

    Private Function Content(image As Image) As String
        Return Convert.ToBase64String(CType(New ImageConverter().ConvertTo(image, GetType(Byte())), Byte()))
    End Function
End Module

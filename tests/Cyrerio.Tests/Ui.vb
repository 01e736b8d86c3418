Imports System.Reflection
Imports System.Threading

' The forms share one display: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test's steps on a thread of its own, as the program's UI thread: the default form
''' instances (FrmP1, FrmUnit ...) belong to the thread that uses them, so every test starts from
''' fresh forms. Message boxes are answered (closed) as they open and their texts kept in Said.
''' </summary>
Module Ui

    <ThreadStatic> Private saidTexts As List(Of String)

    ReadOnly Property Said As List(Of String)
        Get
            Return saidTexts
        End Get
    End Property

    ''' <summary>The program's forms, as its own code reaches them (FrmP1, FrmUnit ...).</summary>
    ReadOnly Property App As Global.Cyrerio.My.MyProject.MyForms
        Get
            Return Global.Cyrerio.My.MyProject.Forms
        End Get
    End Property

    Sub Run(ByVal steps As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                saidTexts = New List(Of String)
                Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answer.Tick, AddressOf CloseMessageBoxes
                answer.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                End Try
                answer.Stop()
                For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                    form.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If form.GetType().Name = "MessageBoxForm" Then
                saidTexts.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
                form.Close()
            End If
        Next
    End Sub

    ''' <summary>Clicks a button, a menu item or a link as a user would.</summary>
    Sub Click(ByVal target As Object)
        If TypeOf target Is LinkLabel Then
            Dim link As LinkLabel = target
            Invoke(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        ElseIf TypeOf target Is ToolStripItem Then
            CType(target, ToolStripItem).PerformClick()
        Else
            Invoke(target, "OnClick", EventArgs.Empty)
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Raises a control's own event, such as OnMouseClick or OnGotFocus.</summary>
    Sub Invoke(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

End Module

''' <summary>
''' A form's controls by name, for steps that the Persian and English forms share (their controls
''' are Friend, which late binding does not reach).
''' </summary>
Module Named

    Function Ctl(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>What a results form (FrmJavab, FrmJavabEN) shows in one column of its four rows.</summary>
    Function Rows(ByVal results As Form, ByVal column As String) As String()
        Return {1, 2, 3, 4}.Select(Function(n) CStr(Ctl(results, column & n).Text)).ToArray()
    End Function

End Module

''' <summary>Picks an item of a combo box whose list is built when it gets the focus.</summary>
Module Pick

    Sub Choose(ByVal box As ComboBox, ByVal item As String)
        Invoke(box, "OnGotFocus", EventArgs.Empty)
        box.SelectedItem = item
        Assert.Equal(item, box.Text)
    End Sub

End Module

''' <summary>
''' Catalogue lines for a test: added to the program's ModelInf.txt (beside it, where Inf1 reads
''' it) while the steps run, then the shipped file is put back.
''' </summary>
Module Catalogue

    Sub WithLines(ByVal lines As String(), ByVal steps As Action)
        Dim file As String = IO.Path.Combine(Application.StartupPath, "ModelInf.txt")
        Dim shipped As String = IO.File.ReadAllText(file)
        IO.File.AppendAllLines(file, lines)
        Try
            steps()
        Finally
            IO.File.WriteAllText(file, shipped)
        End Try
    End Sub

End Module

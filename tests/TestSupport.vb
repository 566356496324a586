Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The tests run one at a time: the forms share the database and Application.OpenForms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test support: runs a test's forms on a thread of their own, behind the licence check with the
''' session that the login fills (the seeded company, location and super user of db/schema.sql),
''' and answers the modal dialogs that the program opens, keeping their messages.
''' </summary>
Module TestSupport
    Public Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK

    Public ReadOnly Property Main As mainfrm
        Get
            Return RESTAURANT_MANAGER.My.MyProject.Forms.mainfrm
        End Get
    End Property

    ''' <summary>A name no earlier run has used: the database keeps its rows between local runs.</summary>
    Public Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    Public Sub RunUi(ByVal body As Action)
        ' The printer stand-ins must lie beside the program, which here is the test host.
        For Each bat As String In {"kot.bat", "inv.bat"}
            Dim dest As String = IO.Path.Combine(Application.StartupPath, bat)
            If Not IO.File.Exists(dest) Then IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, bat), dest)
        Next
        Dim thrown As Exception = Nothing
        Dim t As New Thread(Sub()
                                Messages.Clear()
                                Handlers.Clear()
                                Failure = Nothing
                                Answer = DialogResult.OK
                                Main.companycode = "1"
                                Main.loccode = "1"
                                Main.userid = 1
                                Main.username = "admin"
                                Main.userpower = "200"
                                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler closer.Tick, AddressOf AnswerDialogs
                                closer.Start()
                                Try
                                    body()
                                    If Failure IsNot Nothing Then Throw Failure
                                Catch ex As Exception
                                    thrown = ex
                                Finally
                                    closer.Stop()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If thrown IsNot Nothing Then ExceptionDispatchInfo.Capture(thrown).Throw()
    End Sub

    ''' <summary>Shows a form and lets it load.</summary>
    Public Function Open(Of T As Form)(ByVal frm As T) As T
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>The MDI child of the given type that a mainfrm menu entry opened.</summary>
    Public Function Child(Of T As Form)() As T
        Application.DoEvents()
        Return Main.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Raises a protected On... method of a control, as the user's key or click would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Types text into an editable ComboBox: Mono's box drops the list's choice on a typed key.</summary>
    Public Sub TypeInto(ByVal box As ComboBox, ByVal text As String)
        box.Text = text
        Raise(CType(GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box), TextBox), "OnKeyPress", New KeyPressEventArgs(text.Last()))
    End Sub

    ''' <summary>Clicks the link text of a grid's cell with the mouse (a cell without text has no link to click).</summary>
    Public Sub ClickLink(ByVal grid As DataGridView, ByVal row As Integer, ByVal col As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)   ' the row reached with the arrow keys, which scroll the grid to it
        Application.DoEvents()
        Dim cell As Drawing.Rectangle = grid.GetCellDisplayRectangle(col, row, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + cell.Height \ 2, 0)
        For Each raised As String In {"OnMouseDown", "OnMouseClick", "OnMouseUp"}
            Raise(grid, raised, e)
        Next
    End Sub

    ''' <summary>Clicks a tool strip button with the mouse, which comes over it first.</summary>
    Public Sub ClickItem(ByVal item As ToolStripItem)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, item.Bounds.X + item.Width \ 2, item.Bounds.Y + item.Height \ 2, 0)
        For Each raised As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            Raise(item.Owner, raised, e)
        Next
    End Sub

    ''' <summary>Rows of a query without values (filter them with DataTable.Select).</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Return New rmdb().fillgrid(sql)
    End Function

    Private Answered As New List(Of Form)
    Private Handlers As New Dictionary(Of Type, Action(Of Form))
    Private Failure As Exception

    ''' <summary>Works inside the next modal dialog of type T that opens, before it is answered.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Handlers(GetType(T)) = Sub(f) action(CType(f, T))
    End Sub

    ''' <summary>A dialog stays answered until it hides: the default GnMsgok is shown again and again.</summary>
    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        Dim f As Form = CType(sender, Form)
        If f.Visible Then Return
        Answered.Remove(f)
        RemoveHandler f.VisibleChanged, AddressOf Forget
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Answered.Contains(f) Then Continue For
            Answered.Add(f)
            AddHandler f.VisibleChanged, AddressOf Forget
            Dim handler As Action(Of Form) = Nothing
            If Handlers.TryGetValue(f.GetType(), handler) Then
                Handlers.Remove(f.GetType())
                ' A timer of its own, so that this one goes on answering the dialogs it opens.
                Dim inside As New System.Windows.Forms.Timer With {.Interval = 1}
                AddHandler inside.Tick, Sub()
                                            inside.Stop()
                                            Try
                                                handler(f)
                                            Catch ex As Exception
                                                If Failure Is Nothing Then Failure = ex
                                            End Try
                                            If f.Visible Then f.DialogResult = Answer
                                        End Sub
                inside.Start()
                Continue For
            End If
            If TypeOf f Is GnMsgok Then
                Messages.Add(CType(f, GnMsgok).status)
            Else
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
            End If
            f.DialogResult = Answer
        Next
    End Sub
End Module

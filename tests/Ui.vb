Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one long-lived UI thread, as the program runs on its own, and drives
''' the forms the way a user does.
''' </summary>
Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Lets the message loop and the forms' timers run for a while.</summary>
    Sub Pump(seconds As Double)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs action once from a WinForms timer as soon as ready is true, so that a modal window
    ''' opened after this call can be answered.
    ''' </summary>
    Sub Later(action As Action, Optional ready As Func(Of Boolean) = Nothing)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If ready IsNot Nothing AndAlso Not ready() Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>The open window whose caption is title (a message box or a file dialog).</summary>
    Function Window(title As String) As Form
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Text = title Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>Clicks the button with this text in the open window with this caption.</summary>
    Sub Answer(title As String, button As String)
        Later(Sub() Click(Window(title), button), Function() Window(title) IsNot Nothing)
    End Sub

    ''' <summary>Types path into the file dialog with this caption and clicks its button.</summary>
    Sub AnswerFile(title As String, button As String, path As String)
        Later(Sub()
                  Dim dialog = Window(title)
                  For Each c As Control In dialog.Controls
                      If c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.StartsWith("Text files") Then c.Text = path
                  Next
                  Click(dialog, button)
              End Sub, Function() Window(title) IsNot Nothing)
    End Sub

    Sub Click(parent As Control, text As String)
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then
                CType(c, Button).PerformClick()
                Return
            End If
            If c.HasChildren Then Click(c, text)
        Next
    End Sub

    ''' <summary>Moves a scroll bar as a user does: the new value, then its Scroll event.</summary>
    Sub Scroll(bar As ScrollBar, value As Integer)
        bar.Value = value
        Dim onScroll = GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic)
        onScroll.Invoke(bar, New Object() {New ScrollEventArgs(ScrollEventType.EndScroll, value)})
    End Sub

    ''' <summary>Clicks a scroll bar's right arrow, as a user does, until the bar moves no further.</summary>
    Sub ScrollToEnd(bar As ScrollBar)
        Dim press = GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim release = GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim arrow As New MouseEventArgs(MouseButtons.Left, 1, bar.Width - 3, bar.Height \ 2, 0)
        Dim before As Integer
        Do
            before = bar.Value
            press.Invoke(bar, New Object() {arrow})
            release.Invoke(bar, New Object() {arrow})
        Loop Until bar.Value = before
    End Sub

    ''' <summary>Stops a form's timer and lets it tick once, now.</summary>
    Sub Tick(timer As System.Windows.Forms.Timer)
        timer.Stop()
        Dim onTick = GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        onTick.Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>What the screen shows over a control, as a user sees it.</summary>
    Function Capture(c As Control) As Bitmap
        Dim r = c.RectangleToScreen(c.ClientRectangle)
        Dim shot As New Bitmap(r.Width, r.Height)
        Using g = Graphics.FromImage(shot)
            g.CopyFromScreen(r.Location, Point.Empty, r.Size)
        End Using
        Return shot
    End Function

    Function CountColour(shot As Bitmap, colour As Color) As Integer
        Dim n = 0
        For x = 0 To shot.Width - 1 Step 2
            For y = 0 To shot.Height - 1 Step 2
                If shot.GetPixel(x, y).ToArgb() = colour.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function
End Module

''' <summary>The main window as the program opens it, with one of its File menu's windows.</summary>
Module Windows
    Sub WithChild(Of T As Form)(pick As Func(Of MDIParent1, ToolStripMenuItem), body As Action(Of T))
        Ui.Run(Sub()
                   obj_buiten = New cls_buiten
                   Using main As New MDIParent1
                       main.Show()
                       pick(main).PerformClick()
                       Dim child = main.MdiChildren.OfType(Of T)().Single()
                       child.WindowState = FormWindowState.Maximized
                       Ui.Pump(0.3)
                       body(child)
                   End Using
               End Sub)
    End Sub

    ''' <summary>Clicks a print-screen button: one landscape page that shows the window.</summary>
    Sub AssertPrintsOnePage(doc As Printing.PrintDocument, button As Button)
        Dim preview As New Printing.PreviewPrintController()
        doc.PrintController = preview
        button.PerformClick()
        Dim pages = preview.GetPreviewPageInfo()
        Assert.Single(pages)
        Assert.True(doc.DefaultPageSettings.Landscape)
        Dim page As New Bitmap(pages(0).Image)
        Dim samples = ((page.Width + 1) \ 2) * ((page.Height + 1) \ 2)
        Assert.True(Ui.CountColour(page, page.GetPixel(0, 0)) < samples, "the page is blank")
    End Sub
End Module

''' <summary>The start screen, the help texts and the main window's menu.</summary>
Public Class MainWindowTests

    <Fact>
    Sub Start_picks_German_and_opens_the_main_window_with_worksheet_and_chart_in_German()
        ' Both callbacks are queued before Module1.main runs; Ui.Later fires them from WinForms
        ' timers while the start screen and main window are open on this thread.
        Ui.Run(Sub()
                   Dim caption As String = Nothing
                   Dim children As New List(Of String)
                   Dim headers As String() = Nothing
                   Ui.Later(Sub()
                                ' Index 2 is the German entry, as the German captions and headers
                                ' checked below show.
                                myform1.ComboBox1.SelectedIndex = 2
                                ' This waits until the main window is visible, reads its state,
                                ' then closes it so that Module1.main can return.
                                Ui.Later(Sub()
                                             caption = App.Forms.MDIParent1.Text
                                             For Each child In App.Forms.MDIParent1.MdiChildren
                                                 If child.Visible Then children.Add(child.Name)
                                             Next
                                             ' Only the first five column headers are compared.
                                             headers = App.Forms.werkblad.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText).Take(5).ToArray()
                                             App.Forms.MDIParent1.Close()
                                         End Sub, Function() App.Forms.MDIParent1.Visible)
                                myform1.Button_ok.PerformClick()
                                ' The OK click must come before Close so the chosen language takes
                                ' effect.
                                myform1.Close()
                            End Sub, Function() myform1.Visible)
                   Module1.main()
                   ' The closed window is dropped from App.Forms, which later tests reach too.
                   App.Forms.MDIParent1 = Nothing

                   Assert.Equal("Mollier Demo 4.70", caption)
                   ' Sorting makes the check independent of the order of MdiChildren.
                   Assert.Equal({"grafiek", "werkblad"}, children.OrderBy(Function(n) n).ToArray())
                   Assert.Equal({"n", "Kommentar", "Trock", "Nass", "Feucht"}, headers)
                   Assert.Equal("Kühlen", str_koel)
                   Assert.Equal(" kg Luft/h", str_koelg_h)
                   ' The language is a shared global, so it is reset to 1 for the tests that
                   ' follow on the same UI thread.
                   taal = 1
               End Sub)
    End Sub

    <Fact>
    Sub File_menu_opens_air_units_and_mixed_air_units_as_children()
        Ui.Run(Sub()
                   Using main As New MDIParent1
                       main.Show()
                       main.AirUnitsToolStripMenuItem.PerformClick()
                       main.MixairUnitsToolStripMenuItem.PerformClick()
                       ' The message loop runs briefly so both child windows are created before
                       ' they are inspected.
                       Ui.Pump(0.5)
                       Dim names = main.MdiChildren.Select(Function(f) f.GetType().Name).ToArray()
                       Assert.Contains("Form3", names)
                       Assert.Contains("Form4", names)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub Help_opens_the_help_text_of_the_chosen_language()
        Ui.Run(Sub()
                   Using main As New MDIParent1
                       main.Show()
                       ' Each language index is paired with the help form type it must open, e.g.
                       ' 2 opens Form7.
                       For Each pair In {Tuple.Create(0, "Form5"), Tuple.Create(1, "Form6"), Tuple.Create(2, "Form7")}
                           taal = pair.Item1
                           main.HelpMenu.PerformClick()
                           ' The newest entry in OpenForms is taken to be the help window the
                           ' click just opened.
                           Dim help = Application.OpenForms.Cast(Of Form)().Last()
                           Assert.Equal(pair.Item2, help.GetType().Name)
                           help.Close()
                       Next
                       taal = 1
                   End Using
               End Sub)
    End Sub
End Class

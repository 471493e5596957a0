' Smoke tests for the application's forms and two small helper types. Most tests create a form,
' show it and call Application.DoEvents so that queued messages, layout and handlers run before
' the assertions on its named controls. The main-window test clicks result buttons and finds the
' windows they open through Application.OpenForms, using the Opened helper. That helper needs
' exactly one open form of each requested type, so the main-window test closes the windows it
' opened before it ends. The text dialog is answered from its own Shown event, because ShowDialog
' blocks until the dialog closes.
Imports Extensions
Imports qualafen

Public Class FormTests

    ''' <summary>
    ''' DoEvents first lets a form shown by a click register before the lookup. Single throws when
    ''' no form or more than one form of type T is open, so a missing or duplicated window fails the
    ''' test.
    ''' </summary>
    Private Shared Function Opened(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub MainWindowOpensWithItsPagesAndButtonsOpenTheResultForms()
        Using main As New StructuralDesignForm()
            main.Show()
            Application.DoEvents()
            ' Assert.Equal compares the sequences element by element, so renaming, adding or
            ' reordering a page breaks this check.
            Assert.Equal({"MatTab", "GeomTab", "ArmTab", "LoadTab", "PilTab", "RisTab", "TrTab", "ArmPil", "ArmTrave", "LoadTr", "ResSection", "ArmPilCirc"},
                         main.PImage.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            Assert.True(main.Zgc.Visible)
            Assert.NotNull(main.Zgc.GraphPane)

            main.PImage.SelectedTab = main.RisTab
            Application.DoEvents()
            main.TableConn.PerformClick()
            Dim connections = Opened(Of ConnectionResultsForm)()
            Assert.True(connections.ResultsGrid.Visible)
            main.DiagrButt.PerformClick()
            Dim moments = Opened(Of MomentShearPlotsForm)()
            Assert.Equal({"MomentTabPage", "ShearTabPage"}, moments.PlotTabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            ' The Parent identity checks pin each plot to its own tab page, which is stricter than
            ' checking that the plot exists.
            Assert.Same(moments.MomentTabPage, moments.MomentPlot.Parent)
            Assert.Same(moments.ShearTabPage, moments.ShearPlot.Parent)

            main.PImage.SelectedTab = main.ResSection
            Application.DoEvents()
            main.ShowDomains.PerformClick()
            Dim domains = Opened(Of InteractionDiagramsForm)()
            Assert.Equal({"NmyTabPage", "NmzTabPage", "MyMzTabPage"}, domains.PlotTabs.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name))
            Assert.Same(domains.NmyTabPage, domains.NmyPlot.Parent)
            Assert.Same(domains.NmzTabPage, domains.NmzPlot.Parent)
            Assert.Same(domains.MyMzTabPage, domains.MyMzPlot.Parent)
            ' Closing the three result forms before Using disposes the main window leaves no stray
            ' entries in Application.OpenForms for a later Opened lookup.
            For Each shown As Form In {connections, moments, domains}
                shown.Close()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EmptyDesignerFormShows()
        Using blank As New EmptyDesignerForm()
            blank.Show()
            Application.DoEvents()
            Assert.True(blank.Visible)
            Assert.Empty(blank.Controls)
        End Using
    End Sub

    ''' <summary>
    ''' ShowDialog blocks, so the typed text and the button click are injected in the Shown handler,
    ''' which runs once the dialog is on screen. The check on the returned DialogResult ties the
    ''' button pressed to the result. The dialog is returned so the caller can read its txt.
    ''' </summary>
    Private Shared Function Answer(ByVal typed As String, ByVal pressOk As Boolean) As textInput
        Dim dialog As New textInput()
        AddHandler dialog.Shown, Sub()
                                     dialog.InputTextBox.Text = typed
                                     If pressOk Then dialog.OkButton.PerformClick() Else dialog.CancelButton.PerformClick()
                                 End Sub
        Assert.Equal(If(pressOk, DialogResult.OK, DialogResult.Cancel), dialog.ShowDialog())
        Return dialog
    End Function

    <Fact>
    Public Sub TextInputGivesTypedTextOnOkAndNothingOnCancel()
        ' Pressing OK with an empty box gives an empty string, not Nothing. Cancel gives Nothing
        ' even when text was typed.
        Assert.Equal("C25/30", Answer("C25/30", True).txt)
        Assert.Equal("", Answer("", True).txt)
        Assert.Null(Answer("C30/37", False).txt)
    End Sub

    <Fact>
    Public Sub GraphWindowDrawsAnAddedCurve()
        Using graph As New wGraph()
            graph.Show()
            ' A red line of width 3 across three points leaves many pixels to count. AxisChange
            ' rescales the axes to the new data before the image is taken.
            graph.GraphControl.GraphPane.AddCurve("M", {0.0, 1.0, 2.0}, {0.0, 4.0, 1.0}, Color.Red, ZedGraph.SymbolType.None).Line.Width = 3
            graph.GraphControl.AxisChange()
            Application.DoEvents()
            Using image = graph.GraphControl.GraphPane.GetImage()
                Dim red = 0
                ' This scans every pixel of the rendered pane and counts only those exactly equal
                ' to Color.Red. The test asks for more than 50 rather than an exact count.
                For x = 0 To image.Width - 1
                    For y = 0 To image.Height - 1
                        If image.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then red += 1
                    Next
                Next
                Assert.True(red > 50, $"{red} red pixels")
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WaitWindowShowsItsMessage()
        Using wait As New waitWindow()
            wait.MessageBox.Text = "Calcolo in corso"
            wait.Show()
            Application.DoEvents()
            Assert.True(wait.MessageBox.Visible)
            Assert.Equal("Calcolo in corso", wait.MessageBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CustomToolTipWorksAsAToolTip()
        Using tip As New CustomToolTip(), button As New Button()
            tip.SetToolTip(button, "Sezione")
            Assert.Equal("Sezione", tip.GetToolTip(button))
            ' Passing Nothing clears the tip, and GetToolTip then gives an empty string, as with
            ' the base ToolTip.
            tip.SetToolTip(button, Nothing)
            Assert.Equal("", tip.GetToolTip(button))
        End Using
    End Sub

    <Fact>
    Public Sub KeypairKeepsTheKeysAsGiven()
        ' Spaces around a value and an empty value must both read back unchanged, so the
        ' properties store the strings exactly as given.
        Dim pair As New Keypair With {.Publickey = " <RSAKeyValue> ", .Privatekey = ""}
        Assert.Equal(" <RSAKeyValue> ", pair.Publickey)
        Assert.Equal("", pair.Privatekey)
    End Sub
End Class

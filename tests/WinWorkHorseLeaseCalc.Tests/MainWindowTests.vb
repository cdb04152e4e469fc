''' <summary>
''' Checks the main window's caption and the debug window's output through the UI and the settings.
''' The first two tests save My.Settings.AppTitle, change it and restore it in a Finally block, so
''' later tests see the original value even after a failed assertion. The debug test uses a timer to
''' capture and close the window that btnDebug opens, then checks its text for product, form and
''' settings lines. The helper class Listed is passed straight to frmDebug.DisplayAll to show which
''' members it lists.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Each member covers one case for DisplayAll: a public field, a plain property, a property
    ''' returning Nothing, and one whose getter throws.
    ''' </summary>
    Private Class Listed
        Public Field As String = "field value"
        Public ReadOnly Property Shown As String = "shown value"
        Public ReadOnly Property Empty As String = Nothing
        Public ReadOnly Property Throwing As String
            Get
                Throw New InvalidOperationException()
            End Get
        End Property
    End Class

    <Fact>
    Public Sub CaptionFollowsAppTitle()
        Dim saved As String = Global.My.Settings.AppTitle
        Try
            ' With the empty title, the caption keeps its design-time text, expected as
            ' WinWorkHorseLeaseCalc, because Load only overwrites Text when AppTitle is non-empty.
            For Each title As String In {"", "Lease Calc Test"}
                Global.My.Settings.AppTitle = title
                Using main As New WinWorkHorseLeaseCalc.frmMain()
                    main.Show()
                    Assert.Equal(If(title = "", "WinWorkHorseLeaseCalc", title), main.Text)
                End Using
            Next
        Finally
            Global.My.Settings.AppTitle = saved
        End Try
    End Sub

    <Fact>
    Public Sub DebugButtonShowsDetailsOfMainWindowAndSettings()
        Dim saved As String = Global.My.Settings.AppTitle
        Dim shown As String = Nothing
        Global.My.Settings.AppTitle = "Lease Calc Test"
        Try
            Using main As New WinWorkHorseLeaseCalc.frmMain(), closer As New Timer With {.Interval = 200}
                ' On each 200 ms tick, the handler looks for a visible form named frmDebug, copies
                ' its txtdebug text into shown and closes it.
                AddHandler closer.Tick, Sub()
                                            For Each open As Form In Application.OpenForms
                                                If open.Name = "frmDebug" AndAlso open.Visible Then
                                                    shown = open.Controls("txtdebug").Text
                                                    open.Close()
                                                    Exit For
                                                End If
                                            Next
                                        End Sub
                main.Show()
                closer.Start()
                CType(main.Controls("btnDebug"), Button).PerformClick()
            End Using
        Finally
            Global.My.Settings.AppTitle = saved
        End Try
        Assert.NotNull(shown)
        Assert.Contains("Product:WinWorkHorseLeaseCalc", shown)
        Assert.Contains("ie Version: 11" & vbCrLf, shown)
        Assert.Contains("Name: Text, Value: Lease Calc Test", shown)
        Assert.Contains("Name: AppTitle, Value: Lease Calc Test", shown)
        Assert.Contains("Name: Number_of_runs, Value: 0", shown)
    End Sub

    <Fact>
    Public Sub DisplayAllSkipsPropertiesThatThrowOrAreNothing()
        Dim listing As String
        Using debug As New WinWorkHorseLeaseCalc.frmDebug()
            listing = debug.DisplayAll(New Listed())
        End Using
        Assert.Contains("Name: Shown, Value: shown value" & vbCrLf, listing)
        Assert.Contains("Name: Field, Value: field value" & vbCrLf, listing)
        Assert.DoesNotContain("Name: Empty", listing)
        Assert.DoesNotContain("Name: Throwing", listing)
    End Sub

End Class

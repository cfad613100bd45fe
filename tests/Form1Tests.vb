''' <summary>
''' Tests drive Form1 only through its named controls, as a user would. The first test runs the
''' program's entry point on its own STA thread, waits for a visible window, and checks its initial
''' state through Invoke. The other tests create the form directly, choose a walk and compare the
''' listed node names. Control finds a control at any depth and requires exactly one match.
''' </summary>
Public Class Form1Tests

    Private Shared Function Control(Of T As Control)(form As Form, name As String) As T
        ' Single throws when the name matches no control or several, and CType throws when the
        ' type differs.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ' Chooses the walk's radio button, clicks RECORRIDO and reads the list, as a user would.
    Private Shared Function Walk(form As Form, walkButton As String) As String
        Control(Of RadioButton)(form, walkButton).Checked = True
        Control(Of Button)(form, "CMD_RECORRIDO").PerformClick()
        ' Items are joined with single spaces, so the expected strings must match both the node
        ' text and the order exactly.
        Return String.Join(" ", Control(Of ListBox)(form, "LV_INFO").Items.Cast(Of String)())
    End Function

    <Fact>
    Public Sub StartOpensForm1WithPreOrdenChosenAndAnEmptyList()
        Dim failure As Exception = Nothing
        ' Running the entry point blocks in the message loop, so it needs its own thread, and
        ' WinForms requires STA before Start.
        Dim program As New Threading.Thread(
            Sub()
                Try
                    GetType(Arboles_Binarios.Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        Dim window As Form = Nothing
        ' This polls every 100 ms until a form is visible or the program thread has ended.
        While window Is Nothing AndAlso program.IsAlive
            Threading.Thread.Sleep(100)
            window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible)
        End While
        Assert.Null(failure)
        Assert.Equal("Form1", window.Text)
        ' The controls belong to the program thread, and closing the window ends its loop so that
        ' Join can return.
        window.Invoke(Sub()
                          Assert.True(Control(Of RadioButton)(window, "BTN_PRE").Checked)
                          Assert.Empty(Control(Of ListBox)(window, "LV_INFO").Items)
                          window.Close()
                      End Sub)
        Assert.True(program.Join(10000))
    End Sub

    <Theory>
    <InlineData("BTN_PRE", "A B D G H K C E F")>
    <InlineData("BTN_IN", "G D H K B A E C F")>
    <InlineData("BTN_POST", "G K H D B E F C A")>
    Public Sub EachWalkListsTheNodesInItsOrder(walkButton As String, expected As String)
        Using form As New Arboles_Binarios.Form1()
            ' PerformClick does nothing on a button that cannot be selected, so the form must be
            ' shown first.
            form.Show()
            Assert.Equal(expected, Walk(form, walkButton))
        End Using
    End Sub

    ' The bottom mark 0 ends each walk with the stack empty, and each click clears the list first.
    <Fact>
    Public Sub EachClickInOneWindowReplacesTheListWithTheChosenWalk()
        Using form As New Arboles_Binarios.Form1()
            form.Show()
            Walk(form, "BTN_PRE")
            Assert.Equal("G K H D B E F C A", Walk(form, "BTN_POST"))
            Assert.Equal("G D H K B A E C F", Walk(form, "BTN_IN"))
        End Using
    End Sub
End Class

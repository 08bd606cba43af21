<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own default forms as a user would: shows frmMain, chooses, crafts, hovers a
''' control, and answers the message boxes that an action opens. A box that nobody expects fails the
''' test instead of waiting for an answer.
''' </summary>
Friend Module Ui

    Friend Function ShownMain() As frmMain
        Dim main As frmMain = MineCrafting.My.Forms.frmMain
        main.Show()
        Return main
    End Function

    Friend Function Choose(ByVal category As String, Optional ByVal item As String = Nothing) As frmMain
        Dim main As frmMain = ShownMain()
        Assert.Empty(Answering(Sub()
                                   main.cboClass.Text = category
                                   If item IsNot Nothing Then main.cboItem.Text = item
                               End Sub))
        Return main
    End Function

    Friend Function Craft(ByVal main As frmMain) As Form2
        Assert.Empty(Answering(AddressOf main.btnCraft.PerformClick))
        Return MineCrafting.My.Forms.Form2
    End Function

    Friend Function ItemControlsVisible(ByVal main As frmMain) As Boolean()
        Return {main.lblItem.Visible, main.cboItem.Visible, main.btnCraft.Visible, main.btnReset.Visible}
    End Function

    Friend Sub Hover(ByVal control As Control)
        GetType(Control).GetMethod("OnMouseHover", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action and presses the given buttons, in order, on the message boxes it shows (OK on
    ''' any box past them). Returns each box as "caption: text".
    ''' </summary>
    Friend Function Answering(ByVal action As Action, ParamArray ByVal buttons As String()) As List(Of String)
        Dim boxes As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.GetType().Name = "MessageBoxForm" AndAlso answered.Add(box) Then
                            Dim text As Object = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                            boxes.Add(box.Text & ": " & CStr(text))
                            Dim label As String = If(boxes.Count <= buttons.Length, buttons(boxes.Count - 1), "OK")
                            box.Controls.OfType(Of Button)().First(Function(b) b.Text = label).PerformClick()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return boxes
    End Function

End Module

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows: runs an action and works each modal window it opens.
''' </summary>
Module 補助
    ''' <summary>
    ''' Runs 動作; each modal window that opens meanwhile goes to 操作, and is closed when 操作 is
    ''' Nothing or leaves it open. Returns the title and type of each modal window seen.
    ''' </summary>
    Function 操作しながら(ByVal 動作 As Action, Optional ByVal 操作 As Action(Of Form) = Nothing) As List(Of String)
        Dim 見た As New List(Of String)
        Dim 時計 As New Timer With {.Interval = 30}
        AddHandler 時計.Tick,
            Sub()
                For Each 窓 As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not 窓.Modal OrElse Not 窓.Visible OrElse 見た.Contains(窓.GetHashCode & "") Then Continue For
                    見た.Add(窓.GetHashCode & "")
                    見た.Add(窓.Text & ":" & 窓.GetType.Name)
                    ' Worked outside the tick, so that a modal window it opens is seen by a later tick.
                    窓.BeginInvoke(Sub()
                                      If 操作 IsNot Nothing Then 操作(窓)
                                      If 窓.Visible Then 窓.Close()
                                  End Sub)
                Next
            End Sub
        時計.Start()
        Try
            動作()
        Finally
            時計.Stop()
            時計.Dispose()
        End Try
        Return 見た.Where(Function(s) s.Contains(":")).ToList()
    End Function

    ''' <summary>
    ''' Raises a control's MouseDown, as a press of that button on it would.
    ''' </summary>
    Sub 押す(ByVal 部品 As Control, Optional ByVal ボタン As MouseButtons = MouseButtons.Left)
        起こす(部品, "OnMouseDown", New MouseEventArgs(ボタン, 1, 1, 1, 0))
    End Sub

    ''' <summary>
    ''' Raises a control's Click, for the buttons that have no PerformClick.
    ''' </summary>
    Sub クリック(ByVal 部品 As Control)
        起こす(部品, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub 起こす(ByVal 部品 As Control, ByVal 名前 As String, ByVal 引数 As EventArgs)
        GetType(Control).GetMethod(名前, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(部品, {引数})
    End Sub
End Module

' Module1's arrays hold the frmMain of the thread that first used Module1, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests
    ''' <summary>
    ''' The subclass makes the protected OnCreateMainForm reachable, so MainForm can be built
    ''' without starting the application.
    ''' </summary>
    Private Class Start
        Inherits Global.VP2_Simulator.My.MyApplication

        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub MainWindowShowsBothBlocks()
        Dim window = New Start().MainWindow()
        Assert.IsType(Of frmMain)(window)
        Assert.NotEmpty(window.Text)
        Dim fields = LOOP1_TB_Arr.Concat(LOOP2_TB_Arr).ToArray()
        For Each field In fields
            Assert.Same(window, field.FindForm())
            ' Each field is compared with every other one, so any overlap of the computed bounds
            ' in either block fails.
            Assert.DoesNotContain(fields, Function(other) other IsNot field AndAlso other.Bounds.IntersectsWith(field.Bounds))
        Next
    End Sub

    <Fact>
    Sub FieldByNumber()
        ' The form is taken from the arrays instead of a new window, because the fields in the
        ' arrays belong to that form.
        Dim window = LOOP1_TB_Arr(0).FindForm()
        For n = 1 To 92
            For Each name In {"TB" & n, "TB2_" & n}
                ' Each field gets its own name as text, so the checks below prove that index n - 1
                ' holds field n.
                GetType(frmMain).GetField(name).GetValue(window).Text = name
            Next
        Next
        For n = 1 To 92
            Assert.Equal("TB" & n, LOOP1_TB_Arr(n - 1).Text)
            Assert.Equal("TB2_" & n, LOOP2_TB_Arr(n - 1).Text)
        Next
    End Sub

    <Fact>
    Sub UnusedFieldsAreLoop2Fields()
        ' Index 12 is TB2_13.
        LOOP2_TB_Arr(12).Text = "unused"
        Assert.Equal("unused", UnusedTB_ARR(0).Text)
        Assert.All(UnusedTB_ARR.Concat(UnusedTB_ARR2), Sub(field) Assert.Contains(field, LOOP2_TB_Arr))
        Assert.Empty(UnusedTB_ARR.Intersect(UnusedTB_ARR2))
    End Sub
End Class

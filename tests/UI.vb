' The forms share RR's Shared fields, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user would: finds controls by name, types into them and clicks them.
''' </summary>
Module UI

    Function Start() As R_READER.RR
        Dim f As New R_READER.RR
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Sub Click(ByVal f As Form, ByVal name As String)
        Dim c = Find(f, name)
        Assert.True(c.Enabled, name & " cannot be clicked")
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks V, types the text, clicks V again.</summary>
    Sub Type(ByVal f As Form, ByVal button As String, ByVal box As String, ByVal text As String)
        Click(f, button)
        Find(f, box).Text = text
        Click(f, button)
    End Sub

    ''' <summary>
    ''' Clicks a control that opens a modal window and hands that window to answer, which must close
    ''' it. Returns False when no modal window opened.
    ''' </summary>
    Function ClickToDialog(ByVal f As Form, ByVal name As String, ByVal answer As Action(Of Form)) As Boolean
        Dim dialog As Form = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(d) d.Modal AndAlso d.Visible)
                               If dialog IsNot Nothing Then t.Stop() : answer(dialog)
                           End Sub
        t.Start()
        Click(f, name)
        t.Stop()
        Return dialog IsNot Nothing
    End Function

    ''' <summary>Chooses the number of bands in NUD1.</summary>
    Sub SetBandCount(ByVal f As Form, ByVal count As Integer)
        CType(Find(f, "NUD1"), NumericUpDown).Value = count
    End Sub

    ''' <summary>The shown resistance, tolerance and temperature coefficient.</summary>
    Function Values(ByVal f As Form) As String()
        Return {Find(f, "TB_R").Text, Find(f, "TB_E").Text, Find(f, "TB_T").Text}
    End Function

    Function Bands(ByVal f As Form, ByVal count As Integer) As Color()
        Return Enumerable.Range(0, count).Select(Function(i) Find(f, "B" & i).BackColor).ToArray()
    End Function

End Module

' Main's compiled expressions as the runtime uses them: the typed look-up, then the run.
Public Class MainExpressionsTests
    ''' <summary>
    ''' A single Main_Expressions built over a new Main serves every look-up and run in this class.
    ''' </summary>
    Private ReadOnly root As New Main_Expressions(New BOT_EXTRACAO_DADOS_PLATAFORMA.Main())

    ' Main's visible variables, outermost first, then those of an inner scope.
    Private Shared Function Visible(ParamArray inner As LocationReference()) As List(Of LocationReference)
        ' The order of the four String variables matters, since the look-up checks the name and
        ' type at each position, as the swap test further down shows.
        Dim references As New List(Of LocationReference) From {
            New Variable(Of String)("_global_timeout_value"), New Variable(Of String)("_global_stream_status"),
            New Variable(Of String)("_global_servico"), New Variable(Of String)("_global_form_btn")}
        ' Inner-scope references are appended after the globals, so an inner variable such as
        ' _contador sits at index 4.
        references.AddRange(inner)
        Return references
    End Function

    ''' <summary>
    ''' The look-up must succeed, with _contador visible as an Integer, before its id is used to run
    ''' the expression over locations laid out in the same order.
    ''' </summary>
    Private Function Run(type As Type, text As String, isReference As Boolean, locations As IList(Of Location)) As Object
        Dim id As Integer
        Assert.True(root.CanExecuteExpression(type, text, isReference, Visible(New Variable(Of Integer)("_contador")), id))
        Return root.InvokeExpression(id, locations)
    End Function

    <Fact>
    Public Sub LookUpTakesOnlyTheTypeDirectionAndVisibleVariablesOfTheText()
        Dim id As Integer
        Dim counter As New Variable(Of Integer)("_contador")
        Assert.True(root.CanExecuteExpression(GetType(Integer), "_contador + 1", False, Visible(counter), id))
        ' An Integer value read of "_contador + 1" resolves to id 10.
        Assert.Equal(10, id)

        ' A result type that differs, here Long instead of Integer, fails the look-up and resets
        ' id to -1.
        Assert.False(root.CanExecuteExpression(GetType(Long), "_contador + 1", False, Visible(counter), id))
        Assert.Equal(-1, id)
        Assert.False(root.CanExecuteExpression(GetType(Integer), "_contador + 1", True, Visible(counter), id))
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "_contador < 5", False, Visible(), id))
        Assert.False(root.CanExecuteExpression(GetType(Boolean), "_contador < 5", False, Visible(New Variable(Of String)("_contador")), id))
        Dim swapped = Visible()
        ' Reverse(2, 2) swaps _global_servico and _global_form_btn, which is enough to break the
        ' match.
        swapped.Reverse(2, 2)
        Assert.False(root.CanExecuteExpression(GetType(String), "_global_servico", True, swapped, id))

        ' References of enclosing scopes stand before Main's own and are passed over.
        Dim withArgument = Visible(counter)
        ' The leading "servico" variable stands for an enclosing scope's reference, yet "_contador
        ' < 5" still resolves, to id 5.
        withArgument.Insert(0, New Variable(Of String)("servico"))
        Assert.True(root.CanExecuteExpression(GetType(Boolean), "_contador < 5", False, withArgument, id))
        Assert.Equal(5, id)
    End Sub

    <Fact>
    Public Sub ExpressionsRunOverLocationsAndReferencesWriteThrough()
        Dim counter As New Location(Of Integer) With {.Value = 3}
        Dim locations As New List(Of Location) From {
            New Location(Of String), New Location(Of String), New Location(Of String) With {.Value = "Netflix"}, New Location(Of String), counter}

        ' With Netflix at index 2 and counter 3 at index 4, this gives "Serviço: " + "Netflix" + "
        ' | " + "Status: " + "3".
        Assert.Equal(Of Object)("Serviço: Netflix | Status: 3", Run(GetType(String), """Serviço: "" + _global_servico + "" | "" + ""Status: "" + _contador.ToString", False, locations))
        Assert.Equal(Of Object)(True, Run(GetType(Boolean), "_contador < 5", False, locations))
        Assert.Equal(Of Object)(4, Run(GetType(Integer), "_contador + 1", False, locations))

        ' A reference run returns the Location itself, so setting its Value writes into counter.
        CType(Run(GetType(Integer), "_contador", True, locations), Location(Of Integer)).Value = 5
        Assert.Equal(5, counter.Value)
        ' After the write-through, the check becomes 5 < 5, which is False.
        Assert.Equal(Of Object)(False, Run(GetType(Boolean), "_contador < 5", False, locations))
        CType(Run(GetType(String), "_global_stream_status", True, locations), Location(Of String)).Value = "Finalizado"
        ' Index 1 holds _global_stream_status.
        Assert.Equal(Of Object)("Finalizado", locations(1).Value)
    End Sub
End Class

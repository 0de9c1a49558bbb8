Imports ElleFen

Namespace TorvoRio
Partial Public Class Class_KarZarar
    Dim nextVersion As New Class1
    Dim ak As Integer = IconSet.SplitMenu(46956)
    Dim inc As Integer = IconSet.SplitMenu(46960)

    ''' <summary>
    ''' Nothing is returned; the result is left in the ak field, and inc holds the last step used.
    ''' </summary>
    Private Sub KarZarar(baslangictarih As Double)
        Dim ay As Integer = ToolboxSet.SplitMenu(VectorStream.SplitMenu(baslangictarih))
        Dim AyAdi As Integer

        ' Both fields are reset here, so each call starts from the same counter and step whatever
        ' an earlier call left in them.
        ak = IconSet.SplitMenu(19748)
        inc = IconSet.SplitMenu(19752)

        AyAdi = CommandSite.SplitMenu(ComponentEditor.SplitMenu(ay))
        ' Only differences of 0 to 10 have a case; any other value keeps the step set just above.
        Select Case AyAdi - IconSet.SplitMenu(19756)
            Case 0
                inc = IconSet.SplitMenu(19760)
            Case 1
                inc = IconSet.SplitMenu(19764)
                ' The If(..., 1, 0) turns the comparison into 0 or 1 so it can be matched against
                ' a looked-up value; on a match the case's first step is replaced.
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19768), IconSet.SplitMenu(19772))) < IconSet.SplitMenu(19776), 1, 0) = IconSet.SplitMenu(19780) Then
                    inc = IconSet.SplitMenu(19784)
                End If

            Case 2
                inc = IconSet.SplitMenu(19788)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19792), IconSet.SplitMenu(19796))) < IconSet.SplitMenu(19800), 1, 0) = IconSet.SplitMenu(19804) Then
                    inc = IconSet.SplitMenu(19808)
                End If
            Case 3
                inc = IconSet.SplitMenu(19812)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19816), IconSet.SplitMenu(19820))) < IconSet.SplitMenu(19824), 1, 0) = IconSet.SplitMenu(19828) Then
                    inc = IconSet.SplitMenu(19832)
                End If
            Case 4
                inc = IconSet.SplitMenu(19836)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19840), IconSet.SplitMenu(19844))) < IconSet.SplitMenu(19848), 1, 0) = IconSet.SplitMenu(19852) Then
                    inc = IconSet.SplitMenu(19856)
                End If
            Case 5
                inc = IconSet.SplitMenu(19860)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19864), IconSet.SplitMenu(19868))) < IconSet.SplitMenu(19872), 1, 0) = IconSet.SplitMenu(19876) Then
                    inc = IconSet.SplitMenu(19880)
                End If
            Case 6
                inc = IconSet.SplitMenu(19884)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19888), IconSet.SplitMenu(19892))) < IconSet.SplitMenu(19896), 1, 0) = IconSet.SplitMenu(19900) Then
                    inc = IconSet.SplitMenu(19904)
                End If
            Case 7
                inc = IconSet.SplitMenu(19908)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19912), IconSet.SplitMenu(19916))) < IconSet.SplitMenu(19920), 1, 0) = IconSet.SplitMenu(19924) Then
                    inc = IconSet.SplitMenu(19928)
                End If
            Case 8
                inc = IconSet.SplitMenu(19932)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19936), IconSet.SplitMenu(19940))) < IconSet.SplitMenu(19944), 1, 0) = IconSet.SplitMenu(19948) Then
                    inc = IconSet.SplitMenu(19952)
                End If
            Case 9
                inc = IconSet.SplitMenu(19956)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19960), IconSet.SplitMenu(19964))) < IconSet.SplitMenu(19968), 1, 0) = IconSet.SplitMenu(19972) Then
                    inc = IconSet.SplitMenu(19976)
                End If
            Case 10
                inc = IconSet.SplitMenu(19980)
                If If(PcitureScope.SplitMenu(SymbolSerializer.SplitMenu(FunctionInvoker.SplitMenu(ay), IconSet.SplitMenu(19984), IconSet.SplitMenu(19988))) < IconSet.SplitMenu(19992), 1, 0) = IconSet.SplitMenu(19996) Then
                    inc = IconSet.SplitMenu(20000)
                End If
        End Select

        ' Do...Loop Until runs the body before testing, so inc is added at least once even when ak
        ' already reaches baslangictarih.
        Do
            ak = ak + inc
        Loop Until If(Not (ak >= baslangictarih), 1, 0) = IconSet.SplitMenu(20004)

        ' This adds one more step, so ak ends one inc past where the loop stopped.
        ak = ak + inc
    End Sub
End Class
End Namespace

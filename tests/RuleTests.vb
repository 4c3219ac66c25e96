''' <summary>
''' The rules of Form2's AVVIA, whose blocks run in order with the last match winning, and the
''' null checks of toxDataSet.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' Builds a new Form2 instead of the default instance, sets the shared score, ticks the named
    ''' boxes and presses AVVIA, then hands the form back for checks and disposal.
    ''' </summary>
    Private Shared Function Assess(ByVal score As Integer, ByVal ParamArray ticked() As String) As Form2
        Dim form As New Form2()
        form.Show()
        ' gcs is a module field, so each call sets it before the click; the tests run one at a
        ' time.
        gcs = score
        For Each name In ticked
            ' Passing True to Controls.Find searches nested containers as well; the first match is
            ' cast to CheckBox, and a name with no match fails on the index.
            CType(form.Controls.Find(name, True)(0), System.Windows.Forms.CheckBox).Checked = True
        Next
        form.Button1.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub NothingTickedAsksForAChoiceInEveryGroup()
        ' Using disposes the form at the end, so no window is left open for later tests.
        Using form = Assess(15)
            ' Trim drops the spaces around Label1's text, since several of its texts start with a
            ' space.
            Assert.Equal("EFFETTUARE ALMENO UNA SCELTA !", form.Label1.Text.Trim())
            Assert.Equal("esprimere una scelta tra i fattori di rischio", form.Label3.Text)
            Assert.Equal("esprimere una scelta tra i dati dell'anamnesi", form.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FindingTickedWithNessunoIsIncompatible()
        Using form = Assess(15, "CheckBox17", "CheckBox18", "CheckBox12", "CheckBox13")
            Assert.Equal(" scelte incompatibili: considera la presenza o meno di sintomi", form.Label4.Text)
            Assert.Equal("scelte incompatibili: considera la presenza o meno dei fattori di rischio", form.Label3.Text)
            ' Label1 stays at "..." here, because the incompatibility messages go only to Label3
            ' and Label4.
            Assert.Equal("...", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RiskFactorAdviceWinsOverHistoryAdvice()
        ' The blocks run in order and the last match wins, so the risk-factor text is what Label1
        ' keeps.
        Using form = Assess(15, "CheckBox8", "CheckBox15")
            Assert.StartsWith(" Questo gruppo di pazienti, con uno o più fattori di rischio", form.Label1.Text)
            Assert.Equal("...", form.Label3.Text)
            Assert.Equal("...", form.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OtherSymptomsAloneWithBothNessunoGiveTheirAdvice()
        Using form = Assess(15, "CheckBox1", "CheckBox13", "CheckBox18")
            Assert.Equal("6 ore di osservazione, non TAC, dimissione con foglio di raccomandazioni", form.Label5.Text)
            Assert.Equal("...", form.Label1.Text)
            Assert.Equal("...", form.Label3.Text)
            Assert.Equal("...", form.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Gcs14AdviceReplacesLabel1Only()
        Using form = Assess(14, "CheckBox8")
            Assert.StartsWith("I traumatizzati cranici classificati in questo gruppo", form.Label1.Text)
            Assert.Equal("...", form.Label3.Text)
            ' At score 14 only Label1 is replaced, so Label4 still asks for a history choice when
            ' no history box is ticked.
            Assert.Equal("esprimere una scelta tra i dati dell'anamnesi", form.Label4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NullCampoIsReportedAndThrowsOnRead()
        Dim data As New toxDataSet()
        ' Passing Nothing leaves Campo1 null, while the other columns hold text.
        Dim row = data.tossici.AddtossiciRow(Nothing, "b", "c", "d", "e")
        Assert.True(row.IsCampo1Null())
        Assert.False(row.IsCampo2Null())
        ' Reading a null column through its typed property throws StrongTypingException, so the
        ' matching Is...Null check has to come first.
        Assert.Throws(Of System.Data.StrongTypingException)(Function() row.Campo1)
    End Sub
End Class

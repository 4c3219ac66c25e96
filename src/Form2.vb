''' <summary>
''' Turns the ticked boxes into guidance texts. Button1_Click reads fourteen checkboxes in three
''' groups: CheckBox1 and CheckBox2, CheckBox14 to CheckBox18, and CheckBox7 to CheckBox13. It then
''' writes messages into Label1, Label3, Label4 and Label5, and echoes gcs in Label2. Its If blocks
''' have no Else and all run in sequence, so the last matching block decides each label's text.
''' Button2_Click hides this form and returns to Form1.
''' </summary>
Public Class Form2

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged

    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This is set before any checkbox test, so Label2 refreshes on every click, even when
        ' nothing is ticked.
        Label2.Text = gcs
        If CheckBox7.CheckState = CheckState.Unchecked And CheckBox8.CheckState = CheckState.Unchecked And CheckBox9.CheckState = CheckState.Unchecked And CheckBox10.CheckState = CheckState.Unchecked And CheckBox11.CheckState = CheckState.Unchecked And CheckBox12.CheckState = CheckState.Unchecked And CheckBox13.CheckState = CheckState.Unchecked And CheckBox14.CheckState = CheckState.Unchecked And CheckBox15.CheckState = CheckState.Unchecked And CheckBox16.CheckState = CheckState.Unchecked And CheckBox17.CheckState = CheckState.Unchecked And CheckBox18.CheckState = CheckState.Unchecked And CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked Then
            Label1.Text = "                                       EFFETTUARE ALMENO UNA SCELTA !"
        End If

        If CheckBox7.CheckState = CheckState.Checked Or CheckBox8.CheckState = CheckState.Checked Or CheckBox9.CheckState = CheckState.Checked Or CheckBox10.CheckState = CheckState.Checked Or CheckBox11.CheckState = CheckState.Checked Or CheckBox12.CheckState = CheckState.Checked Or CheckBox13.CheckState = CheckState.Checked Or CheckBox14.CheckState = CheckState.Checked Or CheckBox15.CheckState = CheckState.Checked Or CheckBox16.CheckState = CheckState.Checked Or CheckBox17.CheckState = CheckState.Checked Or CheckBox18.CheckState = CheckState.Checked Or CheckBox1.CheckState = CheckState.Checked Or CheckBox2.CheckState = CheckState.Checked Then
            Label1.Text = "..."
        End If

        If CheckBox1.CheckState = CheckState.Checked Or CheckBox2.CheckState = CheckState.Checked Then
            Label5.Text = "questi sintomi non sono considerati significativi: " & _
                            "6 ore di osservazione, non TAC, dimissione con foglio di raccomandazioni"
        End If
        If CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked Then
            Label5.Text = "..."
        End If

        ' Either symptom enters only with both "nessuno" boxes (CheckBox13 and CheckBox18) ticked.
        If CheckBox13.CheckState = CheckState.Checked And CheckBox18.CheckState = CheckState.Checked And _
            (CheckBox1.CheckState = CheckState.Checked Or _
        CheckBox2.CheckState = CheckState.Checked) Then
            Label5.Text = "6 ore di osservazione, non TAC, dimissione con foglio di raccomandazioni"
            Label3.Text = "..."
            Label4.Text = "..."
        End If

        ' anamnesi
        If CheckBox14.CheckState = CheckState.Unchecked And CheckBox15.CheckState = CheckState.Unchecked _
            And CheckBox16.CheckState = CheckState.Unchecked And CheckBox17.CheckState = CheckState.Unchecked _
            And CheckBox18.CheckState = CheckState.Unchecked Then
            ' CheckBox14 to CheckBox18 form the history group. This prompt stays only if no block
            ' below writes Label4.
            Label4.Text = "esprimere una scelta tra i dati dell'anamnesi"
        End If
        If CheckBox18.CheckState = CheckState.Checked Then
            Label4.Text = "..."
        End If

        If CheckBox18.CheckState = CheckState.Checked Then
            Label1.Text = "..."
        End If
        If CheckBox14.CheckState = CheckState.Checked Or CheckBox15.CheckState = CheckState.Checked Or _
            CheckBox16.CheckState = CheckState.Checked Or CheckBox17.CheckState = CheckState.Checked Then
            Label1.Text = _
        " Questi pazienti hanno un rischio di complicanza intracranica che può raggiungere il 5%. " & _
        "pertanto devono essere tenuti in osservazione per un periodo non inferiore alle sei ore e devono essere sottoposti " & _
        "ad indagine neuroradiologica.A seconda della disponibilità locale, questi pazienti devono essere sottoposti a " & _
        "Tomografia Assiale Computerizzata (TAC) cerebrale o a radiografia semplice del cranio (proiezione antero posteriore, " & _
        "laterale con doppio appoggio, semiassiale). I pazienti sottoposti a radiografia del cranio, in assenza di documentate " & _
        "fratture craniche devono essere ospedalizzati e tenuti in osservazione per un periodo non inferiore alle 24 ore. In " & _
        "presenza di frattura devono essere immediatamente inviati in Ospedale con servizio di Neuroradiologia e " & _
        "Neurochirurgia per l'esecuzione della TAC. In caso di lesione intracranica dimostrata alla TAC é necessaria la " & _
        "valutazione neurochirurgica. TAC + osservazione superiore 6 ore"
            Label4.Text = "..."
            Label5.Text = "..."
        End If

        ' In VB, And binds tighter than Or, so this reads as "any of CheckBox14 to CheckBox17
        ' together with CheckBox18". Neither operator short-circuits, so every CheckState is read.
        If CheckBox14.CheckState = CheckState.Checked And CheckBox18.CheckState = CheckState.Checked Or _
            CheckBox15.CheckState = CheckState.Checked And CheckBox18.CheckState = CheckState.Checked Or _
            CheckBox16.CheckState = CheckState.Checked And CheckBox18.CheckState = CheckState.Checked Or _
                CheckBox17.CheckState = CheckState.Checked And CheckBox18.CheckState = CheckState.Checked Then
            Label1.Text = "..."
            Label4.Text = " scelte incompatibili: considera la presenza o meno di sintomi"
        End If


        ' fattori di rischio
        If CheckBox7.CheckState = CheckState.Unchecked And CheckBox8.CheckState = CheckState.Unchecked _
            And CheckBox9.CheckState = CheckState.Unchecked And CheckBox10.CheckState = CheckState.Unchecked _
            And CheckBox11.CheckState = CheckState.Unchecked And CheckBox12.CheckState = CheckState.Unchecked _
            And CheckBox13.CheckState = CheckState.Unchecked Then
            Label3.Text = "esprimere una scelta tra i fattori di rischio"
        End If
        If CheckBox13.CheckState = CheckState.Checked Then
            Label3.Text = "..."
        End If

        If CheckBox7.CheckState = CheckState.Checked Or CheckBox8.CheckState = CheckState.Checked Or _
            CheckBox9.CheckState = CheckState.Checked Or CheckBox10.CheckState = CheckState.Checked Or _
            CheckBox11.CheckState = CheckState.Checked Or CheckBox12.CheckState = CheckState.Checked Then
            Label1.Text = _
        " Questo gruppo di pazienti, con uno o più fattori di rischio devono essere sottoposti a TAC " & _
        "cerebrale e, anche in assenza di lesioni intracraniche, devono essere ospedalizzati e tenuti in " & _
        "osservazione per un periodo non inferiore alle 24 ore. In assenza di deterioramento neurologico, " & _
        "questi pazienti possono quindi essere dimessi : " & _
        "in caso di coagulopatie o in corso di trattamento anticoagulante, i pazienti devono essere " & _
        "sottoposti a TAC di controllo prima della dimissione."
            Label3.Text = "..."
            Label5.Text = "..."
        End If
        If CheckBox7.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Or _
         CheckBox8.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Or _
        CheckBox9.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Or _
        CheckBox10.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Or _
        CheckBox11.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Or _
            CheckBox12.CheckState = CheckState.Checked And CheckBox13.CheckState = CheckState.Checked Then
            Label3.Text = "scelte incompatibili: considera la presenza o meno dei fattori di rischio"
            Label1.Text = "..."
        End If

        ' As the last block, this decides Label1 whenever gcs equals 14, whatever the boxes say.
        ' Label3, Label4 and Label5 keep the values written above.
        If gcs = 14 Then
            Label1.Text = _
        "I traumatizzati cranici classificati in questo gruppo, senza o con fattori di rischio, devono essere sottoposti a TAC cerebrale " & _
        "e ad un periodo di osservazione non inferiore alle 24 ore. Questi pazienti, in assenza di lesioni intracraniche dimostrate, " & _
        "possono essere dimessi solo dopo completa risoluzione della sintomatologia neurologica.La TAC deve essere ripetuta in tutti i " & _
        "casi dubbi e nei casi di coaulopatie e trattamenti anticoagulante. In caso di dimostrata lesione intracranica é necessaria la " & _
        "consulenza neurochirurgica."
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hide keeps this instance and its checkbox states for the next time it is shown.
        Me.Hide()
        ' Referring to Form1 by its class name uses the VB default form instance.
        Form1.Show()
    End Sub
End Class

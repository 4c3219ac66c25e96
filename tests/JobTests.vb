' The forms share gcs and the My.Forms default instances: no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test for each job of the program, through the forms as the program joins them.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartOpensForm1AndKeepsRunning()
        ' The executable is looked for beside the test assembly and started through mono, so this
        ' test needs mono on the path.
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        ' Standard error is redirected so that, if the program stops early, its message can go
        ' into the failure text.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .RedirectStandardError = True})
            Try
                ' WaitForExit returns False when eight seconds pass with the process still
                ' running, which is the passing case; True means the program ended by itself.
                Assert.False(program.WaitForExit(8000), "the program ended on its own: " & If(program.HasExited, program.StandardError.ReadToEnd(), ""))
            Finally
                ' Kill runs only while the process is still alive, so a program that already ended
                ' is left alone.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AvantiStoresGcsAndShowsForm2()
        Dim forms = Global.WindowsApplication1.My.MyProject.Forms
        forms.Form1.Show()
        forms.Form1.NumericUpDown1.Value = 14
        ' PerformClick runs Button1_Click, which copies 14 into the shared gcs, hides Form1 and
        ' shows Form2.
        forms.Form1.Button1.PerformClick()
        Assert.Equal(14, gcs)
        Assert.False(forms.Form1.Visible)
        Assert.True(forms.Form2.Visible)
        ' Setting a My.Forms instance to Nothing disposes it, so the next access builds a new form
        ' and later tests start fresh.
        forms.Form1 = Nothing
        forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub AvviaShowsScoreAndAdviceOfTickedBoxes()
        Dim form = Global.WindowsApplication1.My.MyProject.Forms.Form2
        form.Show()
        ' The score goes into the shared field before the click, because AVVIA reads gcs when it
        ' runs.
        gcs = 15
        form.CheckBox14.Checked = True
        form.CheckBox13.Checked = True
        form.Button1.PerformClick()
        Assert.Equal("15", form.Label2.Text)
        Assert.StartsWith(" Questi pazienti hanno un rischio di complicanza intracranica", form.Label1.Text)
        Assert.Equal("...", form.Label3.Text)
        Assert.Equal("...", form.Label4.Text)
        Assert.Equal("...", form.Label5.Text)
        Global.WindowsApplication1.My.MyProject.Forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub IndietroShowsTheSameForm1WithItsValue()
        Dim forms = Global.WindowsApplication1.My.MyProject.Forms
        Dim first = forms.Form1
        first.Show()
        first.NumericUpDown1.Value = 14
        first.Button1.PerformClick()
        forms.Form2.Button2.PerformClick()
        Assert.False(forms.Form2.Visible)
        ' Assert.Same checks that the default instance was not replaced, which holds because Form1
        ' was hidden and not closed.
        Assert.Same(first, forms.Form1)
        Assert.True(first.Visible)
        ' NumericUpDown.Value is a Decimal, so the expected value is written as 14D for
        ' Assert.Equal to compare like types.
        Assert.Equal(14D, first.NumericUpDown1.Value)
        forms.Form1 = Nothing
        forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub TypedRowsSurviveXmlWithSchema()
        Dim data As New toxDataSet()
        Dim tox = data.tossici.AddtossiciRow("eroina", "b", "c", "d", "e")
        Dim row = data.Tabella1.AddTabella1Row("uno", "due", "tre", "quattro", "cinque")
        data.Tabella1.AddTabella1Row("x", "x", "x", "x", "x")
        ' Each table numbers its new rows by itself from -1 downward, so the second Tabella1 row
        ' gets -2 and FindByID finds it by that key.
        Assert.Equal(-1, tox.ID)
        Assert.Equal(-1, row.ID)
        Assert.Equal(-2, data.Tabella1.FindByID(-2).ID)

        Dim xml As New StringWriter()
        ' WriteSchema puts the schema into the XML, so ReadXml on an empty dataset can rebuild the
        ' columns and the ID key.
        data.WriteXml(xml, System.Data.XmlWriteMode.WriteSchema)
        Dim back As New toxDataSet()
        back.ReadXml(New StringReader(xml.ToString()))

        Assert.Equal("eroina", back.tossici.FindByID(-1).Campo1)
        Assert.Equal("cinque", back.Tabella1.FindByID(-1).Campo5)
        ' A count of two shows that the row of "x" values came back too.
        Assert.Equal(2, back.Tabella1.Count)
    End Sub
End Class

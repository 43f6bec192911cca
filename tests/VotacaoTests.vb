''' <summary>One test a job of the kiosk, driven through the forms' controls and events.</summary>
Public Class VotacaoTests
    Inherits Cenario

    <Fact>
    Public Sub Start_loads_the_nine_candidates_into_the_hidden_grid()
        Dim tela = Urna()
        Assert.False(tela.dgwCarrega.Visible)
        Assert.Equal({"Número", "Nome do(a) Candidato(a)", "Votos"}, tela.dgwCarrega.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
        ' Cells(0) is the number column, and the rows must come in order from 1 to 9. Row index 2
        ' is therefore candidate 3, whose name is checked next.
        Assert.Equal(Enumerable.Range(1, 9), tela.dgwCarrega.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
        Assert.Equal("Caio Nunes", tela.dgwCarrega.Rows(2).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub Typing_a_number_shows_that_candidate_and_asks_for_Enter()
        Dim tela = Urna()
        tela.TextBox1.Text = "3"
        ' Single throws unless typing "3" leaves exactly one row in the grid.
        Assert.Equal("Caio Nunes", tela.dgwCarrega.Rows.Cast(Of DataGridViewRow).Single().Cells("nome").Value)
        Assert.True(tela.lblJoel2.Visible)
        Assert.Equal(Drawing.Color.Red, tela.btnN3.BackColor)
        Assert.Equal("Agora aperte ENTER para CONFIRMAR", tela.Label1.Text)
    End Sub

    <Fact>
    Public Sub Confirming_adds_one_vote_to_the_chosen_candidate_only()
        Dim tela = Urna()
        ' An empty confirmation must add nothing. Candidate 1 is checked because it is still at 0
        ' in the fresh database.
        Vota(tela, "")
        Assert.Equal(0L, Votos(1))
        Vota(tela, "3")
        Assert.Equal(1L, Votos(3))
        Assert.Equal("", tela.TextBox1.Text)
        ' A second voter choosing 7 must leave candidate 3 at its one vote.
        Vota(tela, "7")
        Assert.Equal({1L, 1L}, {Votos(3), Votos(7)})
    End Sub

    <Fact>
    Public Sub Confirmation_screen_closes_itself_on_the_eleventh_tick()
        Dim tela = Urna()
        Vota(tela, "3")
        Dim confirmacao = Cipa2021.My.MyProject.Forms.frmTela
        ' The real timer is stopped so its ticks cannot race the manual ones. Dispara then raises
        ' Tick by hand: ten ticks leave the screen up, and the eleventh hides it.
        confirmacao.Timer1.Stop()
        For tique = 1 To 10
            Dispara(confirmacao.Timer1, "Tick", EventArgs.Empty)
        Next
        Assert.True(confirmacao.Visible)
        Dispara(confirmacao.Timer1, "Tick", EventArgs.Empty)
        Assert.False(confirmacao.Visible)
        Assert.Equal("SEU VOTO", confirmacao.Label9.Text)
    End Sub

    <Fact>
    Public Sub Typing_00_shows_the_report_with_the_total_of_votes()
        ' Candidates 2 and 8 get 4 and 7 votes and the rest keep 0, so SUM gives 11. The total
        ' line must end with that number.
        DaVotos(2, 4)
        DaVotos(8, 7)
        Dim tela = Relatorio()
        Assert.True(tela.dgwCarrega.Visible)
        Assert.Equal(9, tela.dgwCarrega.Rows.Count)
        Assert.Equal("Total de votos computados: " & Consulta("SELECT SUM(votos) FROM Candidatos"), tela.txtTotalVoto.Text)
    End Sub

    <Fact>
    Public Sub Clicking_the_logo_in_the_report_puts_the_most_voted_first()
        DaVotos(2, 4)
        DaVotos(8, 7)
        Dim tela = Relatorio()
        ' With 7 votes for candidate 8 and 4 for candidate 2, a descending sort puts their names
        ' in the first two rows.
        Dispara(tela.PictureBox1, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal({"Helena Dias", "Beatriz Prado"}, tela.dgwCarrega.Rows.Cast(Of DataGridViewRow).Take(2).Select(Function(r) r.Cells("nome").Value))
    End Sub

    <Fact>
    Public Sub Clicking_the_title_leaves_the_report()
        Dim tela = Relatorio()
        ' Label3 is the title. Its Click is raised through OnClick, since the test has no mouse.
        Dispara(tela.Label3, "Click", EventArgs.Empty)
        Assert.False(tela.dgwCarrega.Visible)
        Assert.False(tela.txtTotalVoto.Visible)
        Assert.True(tela.Panel1.Visible)
        Assert.True(tela.Panel2.Visible)
        Assert.Equal("", tela.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub The_code_box_takes_only_digits_and_Backspace()
        Dim tela = Urna()
        Dim descarta = Function(tecla As Char)
                           Dim args As New KeyPressEventArgs(tecla)
                           Dispara(tela.TextBox1, "KeyPress", args)
                           Return args.Handled
                       End Function
        ' "/" and ":" sit just below "0" and just above "9" in ASCII, so they test both edges of
        ' the SoNumeros range. Handled is False for the keys that SoNumeros passes.
        Assert.Equal({False, False, False, True, True, True}, {descarta("0"c), descarta("9"c), descarta(ChrW(8)), descarta("a"c), descarta("/"c), descarta(":"c)})
    End Sub

    <Fact>
    Public Sub Clicking_the_keypad_warns_that_only_the_keys_work()
        Dim tela = Urna()
        ' The click on the keypad panel raises a message box, which Mensagem closes and reads.
        Assert.Equal("Não é possível utilizar o mouse, use somente as teclas numéricas!",
                     Mensagem(Sub() Dispara(tela.Panel1, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))))
    End Sub

End Class

''' <summary>The rules that the jobs rest on.</summary>
Public Class RegrasTests
    Inherits Cenario

    <Fact>
    Public Sub A_single_0_changes_nothing_and_waits_for_00()
        Dim tela = Urna()
        ' A single "0" is the first half of the "00" that Relatorio types, so the screen must
        ' still show the prompt, the hidden grid and the keypad, with all nine rows loaded.
        tela.TextBox1.Text = "0"
        Assert.Equal("Para votar digite o número escolhido", tela.Label1.Text)
        Assert.False(tela.dgwCarrega.Visible)
        Assert.True(tela.Panel1.Visible)
        Assert.Equal(9, tela.dgwCarrega.Rows.Count)
    End Sub

    <Fact>
    Public Sub A_second_vote_for_the_same_candidate_counts_again()
        Dim tela = Urna()
        For voto = 1 To 2
            ' Both passes go through Vota on the same screen, so the count must reach 2 rather
            ' than stay at 1.
            Vota(tela, "3")
        Next
        Assert.Equal(2L, Votos(3))
    End Sub

    <Fact>
    Public Sub After_a_vote_the_voting_screen_waits_for_the_next_voter()
        Dim tela = Urna()
        Vota(tela, "3")
        Assert.False(tela.lblJoel2.Visible)
        Assert.Equal(Drawing.Color.LightBlue, tela.btnN3.BackColor)
        Assert.Equal(Drawing.Color.Maroon, tela.Panel2.BackColor)
        Assert.Equal("Para votar digite o número escolhido", tela.Label1.Text)
        Assert.Equal(9, tela.dgwCarrega.Rows.Count)
    End Sub

    <Fact>
    Public Sub Without_the_Candidatos_table_the_start_says_it_could_not_load_the_data()
        ' The table is dropped from this test's own fresh database before the screen starts.
        ' Mensagem closes the resulting message box and returns its text.
        Consulta("DROP TABLE Candidatos")
        Assert.StartsWith("Não foi possível carregar os dados!", Mensagem(Sub() Urna()))
    End Sub

End Class

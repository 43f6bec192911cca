' Runs a keyboard-only voting screen over the Candidatos table through OLE DB. Typing a candidate
' digit into TextBox1 fires its TextChanged handler, which runs the matching number-button
' handler. That handler enlarges the candidate's picture and filters the grid to that code.
' Confirming reads the filtered grid row into txtCodigo, txtNome and txtVotos, adds one vote and
' writes the row back, then reloads the full list. So the grid's current row and those three boxes
' are the state passed between lookup, read and update. Typing "00" shows the results grid with
' its total, and clicking Label3 goes back to voting.
Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb

Public Class frmCipa2021

    ''' <summary>
    ''' Resets the three edit boxes and the code box, and turns every number button back to
    ''' LightBlue to undo the red set in TextBox1_TextChanged. Clearing TextBox1 raises TextChanged
    ''' with an empty string, which matches no branch there.
    ''' </summary>
    Private Sub limpartexto()
        txtCodigo.Text = ""
        txtNome.Text = ""
        txtVotos.Text = ""


        TextBox1.Text = ""
        btnN1.BackColor = Color.LightBlue
        btnN2.BackColor = Color.LightBlue
        btnN3.BackColor = Color.LightBlue
        btnN4.BackColor = Color.LightBlue
        btnN5.BackColor = Color.LightBlue
        btnN6.BackColor = Color.LightBlue
        btnN7.BackColor = Color.LightBlue
        btnN8.BackColor = Color.LightBlue
        btnN9.BackColor = Color.LightBlue

    End Sub

    ''' <summary>
    ''' Adds column index 2, the Votos column in CarregaDados' header order, over whatever rows the
    ''' grid holds now, so after localizaCandidato it totals only the filtered rows. Example: rows
    ''' with 3, 5 and 0 votes give "Total de votos computados: 8".
    ''' </summary>
    Private Sub somaVotos()

        Dim som As Double
        For Each linha As DataGridViewRow In dgwCarrega.Rows
            som += linha.Cells(2).Value
        Next
        txtTotalVoto.Text = "Total de votos computados: " & som
    End Sub

    ''' <summary>
    ''' Uses TextBox1's text as the Codigo to look up, so the digit typed (1 to 9) selects the row,
    ''' and the grid then holds only matching rows. It has no Try, so a connection or query error
    ''' goes up to the number-button handler that called it.
    ''' </summary>
    Private Sub localizaCandidato()
        Using conectado = getConectado()
            conectado.Open()

            ' OLE DB binds ? placeholders by position, so the "@Codigo" name is only a label; the
            ' order of Parameters.Add is what counts.
            Dim buscarCandidatos As String = "SELECT * FROM Candidatos WHERE Codigo=?"
            Dim SqlCom As New OleDbCommand(buscarCandidatos, conectado)
            SqlCom.Parameters.Add(New OleDbParameter("@Codigo", TextBox1.Text))
            Dim AdaptadorSql As New OleDbDataAdapter(SqlCom)
            Dim dt As New DataTable
            AdaptadorSql.Fill(dt)

            ' Replacing the DataSource makes the first matching row the current row, and
            ' carregaVotos reads that row when the vote is confirmed.
            dgwCarrega.DataSource = dt


        End Using

    End Sub

    ''' <summary>
    ''' Loads every candidate in code order into the grid and renames the first three columns.
    ''' Errors are shown in a message box instead of being thrown, so the form stays open with the
    ''' previous grid contents.
    ''' </summary>
    Private Sub CarregaDados()

        Using conectado = getConectado()

            Try
                conectado.Open()

                Dim buscarCandidatos As String = "Select * FROM Candidatos ORDER BY Codigo"
                Dim SqlCom As New OleDbCommand(buscarCandidatos, conectado)
                Dim AdaptadorSql As New OleDbDataAdapter(SqlCom)
                Dim dt As New DataTable
                AdaptadorSql.Fill(dt)

                dgwCarrega.DataSource = dt

                ' Headers are set by position, which assumes the table's first three columns are
                ' code, name and votes; somaVotos and the PictureBox1 sort rely on the same index
                ' 2.
                With dgwCarrega
                    .RowsDefaultCellStyle.BackColor = Color.White
                    .Columns(0).HeaderText = "Número"
                    .Columns(1).HeaderText = "Nome do(a) Candidato(a)"
                    .Columns(2).HeaderText = "Votos"
                    .Columns(0).Visible = True
                    .Columns(1).Visible = True
                    .Columns(2).Visible = True

                End With

            Catch ex As Exception
                MsgBox("Não foi possível carregar os dados! Seu erro: " & ex.Message, MsgBoxStyle.Information, "NTI_Escola")

            Finally
                ' Closing here and disposing at End Using both end the connection; closing an
                ' already closed OLE DB connection does nothing.
                conectado.Close()

            End Try

        End Using


    End Sub

    ''' <summary>
    ''' Adds a row from txtNome and txtVotos. Codigo is not in the column list.
    ''' </summary>
    Private Sub inserirVoto()

        Using conectado = getConectado()

            Try
                conectado.Open()
                Dim sqlTxt As String = "INSERT INTO Candidatos (nome, votos) VALUES (?,?)"
                Dim comando = New OleDbCommand(sqlTxt, conectado)

                comando.Parameters.Add(New OleDbParameter("@nome", txtNome.Text))
                comando.Parameters.Add(New OleDbParameter("@votos", txtVotos.Text))
                comando.ExecuteNonQuery()


            Catch ex As Exception
                MsgBox("Erro ao gravar o material. Erro: " & ex.Message, MsgBoxStyle.Information, "TI_Escola")


            Finally
                conectado.Close()

            End Try

        End Using
    End Sub

    ''' <summary>
    ''' Writes txtNome and txtVotos back to the row whose Codigo is in txtCodigo, so carregaVotos
    ''' must have filled all three boxes first. The parameters are added in the order of the ?
    ''' marks: nome, votos, Codigo.
    ''' </summary>
    Private Sub atualizarVotos()

        Using conectado = getConectado()
            Try
                conectado.Open()

                Dim strUpdate As String = "UPDATE Candidatos SET nome=?, votos=? WHERE Codigo=?"
                Dim comando = New OleDbCommand(strUpdate, conectado)
                comando.Parameters.Add(New OleDbParameter("@nome", txtNome.Text))
                comando.Parameters.Add(New OleDbParameter("@votos", txtVotos.Text))
                comando.Parameters.Add(New OleDbParameter("@Codigo", txtCodigo.Text))
                comando.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Não foi possível atualizar o usuário!" & ex.Message, MsgBoxStyle.Information, "NTI_Escola")
            Finally
                conectado.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reads cells by column name, not by header text, so the renaming in CarregaDados does not
    ''' affect it. If the grid has no current row, CurrentRow is Nothing, and the error is caught
    ''' and reported. The three boxes then keep their earlier values.
    ''' </summary>
    Private Sub carregaVotos()
        Try
            txtCodigo.Text = dgwCarrega.CurrentRow.Cells("Codigo").Value.ToString.Trim
            txtNome.Text = dgwCarrega.CurrentRow.Cells("nome").Value.ToString.Trim
            txtVotos.Text = dgwCarrega.CurrentRow.Cells("votos").Value.ToString.Trim

        Catch ex As Exception
            MsgBox("Não foi possível carregar o dados para editar de Aldo! Erro: " & ex.Message, MsgBoxStyle.Information, "NTI_Escola")

        End Try

    End Sub

    ''' <summary>
    ''' Puts all nine small pictures back at 161x172 with Zoom, in a 3x3 layout with x at 13, 286 or
    ''' 559 and y at 50, 280 or 488, and shows their name labels. Button n sits in row (n-1)\3 and
    ''' column (n-1) Mod 3; for example, button 5 is at (286, 280). This undoes the 483x514
    ''' enlargement made by a number handler.
    ''' </summary>
    Private Sub fotosPqnasEntram()
        picAllex.Visible = True
        picAllex.Size = New Size(161, 172)
        picAllex.Location = New Point(13, 50)
        picAllex.SizeMode = PictureBoxSizeMode.Zoom
        lblAllex.Visible = True
        picDanielle.Visible = True
        picDanielle.Size = New Size(161, 172)
        picDanielle.Location = New Point(286, 50)
        picDanielle.SizeMode = PictureBoxSizeMode.Zoom
        lblDani.Visible = True
        picNeide.Visible = True
        picNeide.Size = New Size(161, 172)
        picNeide.Location = New Point(13, 280)
        picNeide.SizeMode = PictureBoxSizeMode.Zoom
        lblNeide.Visible = True
        picJoel.Visible = True
        picJoel.Size = New Size(161, 172)
        picJoel.Location = New Point(559, 50)
        picJoel.SizeMode = PictureBoxSizeMode.Zoom
        lblJoel.Visible = True
        picMarinho.Visible = True
        picMarinho.Size = New Size(161, 172)
        picMarinho.Location = New Point(286, 280)
        picMarinho.SizeMode = PictureBoxSizeMode.Zoom
        lblMarinho.Visible = True
        picMaristela.Visible = True
        picMaristela.Size = New Size(161, 172)
        picMaristela.Location = New Point(559, 280)
        picMaristela.SizeMode = PictureBoxSizeMode.Zoom
        lblMaristela.Visible = True
        picSheila.Visible = True
        picSheila.Size = New Size(161, 172)
        picSheila.Location = New Point(13, 488)
        picSheila.SizeMode = PictureBoxSizeMode.Zoom
        lblSheila.Visible = True
        picSalete.Visible = True
        picSalete.Size = New Size(161, 172)
        picSalete.Location = New Point(286, 488)
        picSalete.SizeMode = PictureBoxSizeMode.Zoom
        lblSalete.Visible = True
        picVander.Visible = True
        picVander.Size = New Size(161, 172)
        picVander.Location = New Point(559, 488)
        picVander.SizeMode = PictureBoxSizeMode.Zoom
        lblVander.Visible = True

    End Sub

    ''' <summary>
    ''' Hides all nine pictures and their small name labels, so a number handler can then show just
    ''' its own enlarged picture.
    ''' </summary>
    Private Sub fotosPqnasSaem()
        picAllex.Visible = False
        lblAllex.Visible = False
        picDanielle.Visible = False
        lblDani.Visible = False
        picNeide.Visible = False
        lblNeide.Visible = False
        picJoel.Visible = False
        lblJoel.Visible = False
        picMarinho.Visible = False
        lblMarinho.Visible = False
        picMaristela.Visible = False
        lblMaristela.Visible = False
        picSheila.Visible = False
        lblSheila.Visible = False
        picSalete.Visible = False
        lblSalete.Visible = False
        picVander.Visible = False
        lblVander.Visible = False
    End Sub

    ''' <summary>
    ''' Hides only the large name labels shown next to an enlarged picture. Picture sizes are left
    ''' as they are.
    ''' </summary>
    Private Sub fotosGrandesSaem()
        lblAllex2.Visible = False
        lblDani2.Visible = False
        lblNeide2.Visible = False
        lblJoel2.Visible = False
        lblMarinho2.Visible = False
        lblMaristela2.Visible = False
        lblSheila2.Visible = False
        lblSalete2.Visible = False
        labelV2.Visible = False
    End Sub

    ''' <summary>
    ''' The nine number handlers follow one pattern: hide everything, enlarge one picture to 483x514
    ''' at (167, 50), show its large label, play the click sound, then filter the grid. The filter
    ''' reads TextBox1, not the button number, so the grid follows whatever code the box holds.
    ''' </summary>
    Private Sub btnN1_Click(sender As Object, e As EventArgs) Handles btnN1.Click
        fotosPqnasSaem()
        picAllex.Size = New Size(483, 514)
        picAllex.Location = New Point(167, 50)
        picAllex.SizeMode = PictureBoxSizeMode.Zoom
        picAllex.Visible = False
        ' fotosPqnasSaem has already hidden this picture, so setting Visible to True here is what
        ' brings it back at its new size.
        picAllex.Visible = True
        lblAllex2.Visible = True
        ' Play uses background mode by default, so the database lookup starts without waiting for
        ' the sound to finish.
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN2_Click(sender As Object, e As EventArgs) Handles btnN2.Click
        fotosPqnasSaem()
        picDanielle.Size = New Size(483, 514)
        picDanielle.Location = New Point(167, 50)
        picDanielle.SizeMode = PictureBoxSizeMode.Zoom
        picDanielle.Visible = False
        picDanielle.Visible = True
        lblDani2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN3_Click(sender As Object, e As EventArgs) Handles btnN3.Click
        fotosPqnasSaem()
        picJoel.Size = New Size(483, 514)
        picJoel.Location = New Point(167, 50)
        picJoel.SizeMode = PictureBoxSizeMode.Zoom
        picJoel.Visible = False
        picJoel.Visible = True
        lblJoel2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN4_Click(sender As Object, e As EventArgs) Handles btnN4.Click
        fotosPqnasSaem()
        picNeide.Size = New Size(483, 514)
        picNeide.Location = New Point(167, 50)
        picNeide.SizeMode = PictureBoxSizeMode.Zoom
        picNeide.Visible = False
        picNeide.Visible = True
        lblNeide2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN5_Click(sender As Object, e As EventArgs) Handles btnN5.Click
        fotosPqnasSaem()
        picMarinho.Size = New Size(483, 514)
        picMarinho.Location = New Point(167, 50)
        picMarinho.SizeMode = PictureBoxSizeMode.Zoom
        picMarinho.Visible = False
        picMarinho.Visible = True
        lblMarinho2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN6_Click(sender As Object, e As EventArgs) Handles btnN6.Click
        fotosPqnasSaem()
        picMaristela.Size = New Size(483, 514)
        picMaristela.Location = New Point(167, 50)
        picMaristela.SizeMode = PictureBoxSizeMode.Zoom
        picMaristela.Visible = False
        picMaristela.Visible = True
        lblMaristela2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN7_Click(sender As Object, e As EventArgs) Handles btnN7.Click
        fotosPqnasSaem()
        picSheila.Size = New Size(483, 514)
        picSheila.Location = New Point(167, 50)
        picSheila.SizeMode = PictureBoxSizeMode.Zoom
        picSheila.Visible = False
        picSheila.Visible = True
        lblSheila2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN8_Click(sender As Object, e As EventArgs) Handles btnN8.Click
        fotosPqnasSaem()
        picSalete.Size = New Size(483, 514)
        picSalete.Location = New Point(167, 50)
        picSalete.SizeMode = PictureBoxSizeMode.Zoom
        lblSalete.Visible = False
        picSalete.Visible = True
        lblSalete2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()
    End Sub

    Private Sub btnN9_Click(sender As Object, e As EventArgs) Handles btnN9.Click
        fotosPqnasSaem()
        picVander.Size = New Size(483, 514)
        picVander.Location = New Point(167, 50)
        picVander.SizeMode = PictureBoxSizeMode.Zoom
        lblVander.Visible = False
        picVander.Visible = True
        labelV2.Visible = True
        My.Computer.Audio.Play("C:\Cipa\botao2.wav")
        localizaCandidato()

    End Sub

    ''' <summary>
    ''' Each branch compares the whole text. A single digit from 1 to 9 highlights its button, runs
    ''' its handler and moves focus to btnConfirmar, so the next Enter presses that button. Because
    ''' focus leaves the box after one digit, a second digit never reaches it. A single "0" matches
    ''' nothing and focus stays in the box, so a second 0 makes "00".
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged, txtTotalVoto.TextChanged

        If TextBox1.Text = "1" Then
            btnN1.BackColor = Color.Red
            ' The number handlers ignore their arguments, so passing e for both sender and e is
            ' enough to run them directly.
            btnN1_Click(e, e)
            Label1.Text = "Agora aperte ENTER para CONFIRMAR"
            Panel2.BackColor = Color.Green
            btnConfirmar.Focus()
        Else
            If TextBox1.Text = "2" Then
                btnN2.BackColor = Color.Red
                btnN2_Click(e, e)
                Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                Panel2.BackColor = Color.Green
                btnConfirmar.Focus()

            Else
                If TextBox1.Text = "3" Then
                    btnN3.BackColor = Color.Red
                    btnN3_Click(e, e)
                    Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                    Panel2.BackColor = Color.Green
                    btnConfirmar.Focus()

                Else
                    If TextBox1.Text = "4" Then
                        btnN4.BackColor = Color.Red
                        btnN4_Click(e, e)
                        Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                        Panel2.BackColor = Color.Green
                        btnConfirmar.Focus()

                    Else
                        If TextBox1.Text = "5" Then
                            btnN5.BackColor = Color.Red
                            btnN5_Click(e, e)
                            Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                            Panel2.BackColor = Color.Green
                            btnConfirmar.Focus()

                        Else
                            If TextBox1.Text = "6" Then
                                btnN6.BackColor = Color.Red
                                btnN6_Click(e, e)
                                Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                                Panel2.BackColor = Color.Green
                                btnConfirmar.Focus()

                            Else
                                If TextBox1.Text = "7" Then
                                    btnN7.BackColor = Color.Red
                                    btnN7_Click(e, e)
                                    Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                                    Panel2.BackColor = Color.Green
                                    btnConfirmar.Focus()

                                Else
                                    If TextBox1.Text = "8" Then
                                        btnN8.BackColor = Color.Red
                                        btnN8_Click(e, e)
                                        Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                                        Panel2.BackColor = Color.Green
                                        btnConfirmar.Focus()

                                    Else
                                        If TextBox1.Text = "9" Then
                                            btnN9.BackColor = Color.Red
                                            btnN9_Click(e, e)
                                            Label1.Text = "Agora aperte ENTER para CONFIRMAR"
                                            Panel2.BackColor = Color.Green
                                            btnConfirmar.Focus()
                                        Else
                                            ' "00" opens the report: it shows the grid, its label
                                            ' and the total, and hides both voting panels.
                                            ' Label3_Click is the way back.
                                            If TextBox1.Text = "00" Then
                                                lblRelatorio.Visible = True
                                                dgwCarrega.Visible = True
                                                txtTotalVoto.Visible = True
                                                somaVotos()
                                                fotosPqnasSaem()
                                                Panel1.Visible = False
                                                Panel2.Visible = False


                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the full list first so the grid already has data, then hides the grid, the report
    ''' label and the large name labels. The form therefore opens on the voting screen with all
    ''' small pictures showing.
    ''' </summary>
    Private Sub frmCipa2021_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CarregaDados()
        dgwCarrega.Visible = True
        txtCodigo.Visible = True
        txtNome.Visible = True
        txtVotos.Visible = True
        TextBox1.Focus()
        fotosGrandesSaem()
        dgwCarrega.Visible = False
        lblRelatorio.Visible = False

    End Sub

    ''' <summary>
    ''' Order matters. carregaVotos must read the filtered row before CarregaDados reloads the full
    ''' list. limpartexto clears TextBox1 before somaVotos, so the TextChanged that somaVotos raises
    ''' finds no code. With no candidate's digit typed, the full list's current row is nobody's
    ''' choice, so nothing is voted and the code box takes the keys again.
    ''' </summary>
    Private Sub btnConfirmar_Click(sender As Object, e As EventArgs) Handles btnConfirmar.Click
        If Val(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            Exit Sub
        End If
        ' Puts the small pictures back in the layout for the next voter before the vote is
        ' written.
        fotosPqnasEntram()
        carregaVotos()
        ' txtVotos holds the count as text; adding 1 converts it to a number and stores the sum
        ' back as text, so "7" becomes "8".
        txtVotos.Text += 1
        atualizarVotos()
        CarregaDados()
        limpartexto()
        TextBox1.Focus()
        My.Computer.Audio.Play("C:\Cipa\Urna.wav")
        somaVotos()
        frmTela.Show()


    End Sub

    ''' <summary>
    ''' SoNumeros gets the key's character code; any key it maps to 0 is swallowed by setting
    ''' Handled, so that character never reaches the box.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress, txtTotalVoto.KeyPress

        Dim keyAscII As Short
        keyAscII = Asc(e.KeyChar)
        keyAscII = SoNumeros(keyAscII)
        If keyAscII = 0 Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Sorts the bound grid on the Votos column from most votes to fewest, giving a ranking in the
    ''' report.
    ''' </summary>
    Private Sub PictureBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseClick
        dgwCarrega.Sort(dgwCarrega.Columns(2), ListSortDirection.Descending)
    End Sub

    ''' <summary>
    ''' Leaves the report: restores the small pictures, returns the prompt and the maroon panel
    ''' color (green means a choice is waiting for ENTER), hides the grid and total, clears the
    ''' inputs and reloads the full list.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        fotosPqnasEntram()
        fotosGrandesSaem()
        Panel2.BackColor = Color.Maroon
        Label1.Text = "Para votar digite o número escolhido"
        dgwCarrega.Visible = False
        txtTotalVoto.Visible = False
        limpartexto()
        lblRelatorio.Visible = False
        Panel1.Visible = True
        Panel2.Visible = True
        CarregaDados()
        TextBox1.Focus()



    End Sub

    ''' <summary>
    ''' lblAllex.Visible is the only state checked. It is true on the idle screen only: choosing any
    ''' candidate, candidate 1 too, hides the small names.
    ''' </summary>
    Private Sub Panel1_MouseClick(sender As Object, e As MouseEventArgs) Handles Panel1.MouseClick
        ' After the message, focus goes to the code box on the idle screen, or to btnConfirmar
        ' while a choice is waiting for ENTER.
        MsgBox("Não é possível utilizar o mouse, use somente as teclas numéricas!", MsgBoxStyle.Information, "NTI_Escola")
        If (lblAllex.Visible = True) Then
            TextBox1.Focus()
        ElseIf (lblAllex.Visible <> True) Then
            btnConfirmar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Fires when the pointer rests on btnConfirmar, so the message appears on hover alone, before
    ''' any click. It then returns focus the same way Panel1_MouseClick does.
    ''' </summary>
    Private Sub btnConfirmar_MouseHover(sender As Object, e As EventArgs) Handles btnConfirmar.MouseHover
        MsgBox("Não é possível utilizar o mouse, use somente as teclas numéricas!", MsgBoxStyle.Information, "NTI_Escola")
        If (lblAllex.Visible = True) Then
            TextBox1.Focus()
        ElseIf (lblAllex.Visible <> True) Then
            btnConfirmar.Focus()
        End If
    End Sub

End Class

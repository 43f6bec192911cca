''' <summary>
''' Runs a timed loading screen: each timer tick advances the step bar, and each time it fills, the
''' overall bar rises by 25 and the status caption changes. The run ends by closing this form and
''' showing frmCipa2021, whose labels and panel were reset when this form loaded.
''' </summary>
Public Class frmTela
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' From zero this takes five ticks to reach 100, but once Pbbarra1 is above 0 a second add
        ' of 20 also runs each tick. Later stages therefore fill in two ticks, so the whole run
        ' takes eleven ticks.
        Pbbarra2.Value = Pbbarra2.Value + 20
        If Pbbarra2.Value = 100 Then
            Pbbarra1.Value = 25
            Pbbarra2.Value = 0
            Label9.Text = "ATENÇÃO"
        End If
        If Pbbarra1.Value = 25 Then
            Pbbarra2.Value = Pbbarra2.Value + 20
        End If
        If Pbbarra2.Value = 100 Then
            Pbbarra1.Value = 50
            Pbbarra2.Value = 0
            Label9.Text = "ESTAMOS..."
        End If
        If Pbbarra1.Value = 50 Then
            Pbbarra2.Value = Pbbarra2.Value + 20
            Label5.ForeColor = Color.Green
        End If
        If Pbbarra2.Value = 100 Then
            Pbbarra1.Value = 75
            Pbbarra2.Value = 0
            Label9.Text = "COMPUTANDO..."
        End If
        If Pbbarra1.Value = 75 Then
            Pbbarra2.Value = Pbbarra2.Value + 20
        End If
        If Pbbarra2.Value = 100 Then
            Pbbarra1.Value = 100
            Label9.Text = "SEU VOTO"
            Me.Close()
            frmCipa2021.Show()
        End If
    End Sub
    Private Sub frmTela_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Prepares the default frmCipa2021 instance here, before the timer run shows it.
        With frmCipa2021
            .lblAllex2.Visible = False
            .lblDani2.Visible = False
            .lblNeide2.Visible = False
            .lblJoel2.Visible = False
            .lblMarinho2.Visible = False
            .lblMaristela2.Visible = False
            .lblSheila2.Visible = False
            .lblSalete2.Visible = False
            .labelV2.Visible = False
            .Panel2.BackColor = Color.Maroon
            .Label1.Text = "Para votar digite o número escolhido"

        End With
    End Sub
End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works in a run folder of its own, laid as start.sh lays run/: C:/Cipa/ with the two
''' sounds and a fresh database from the shipped SQL file. The forms are the program's default
''' instances, which belong to the test's thread and are disposed after it.
''' </summary>
Public MustInherit Class Cenario
    Implements IDisposable

    Private ReadOnly anterior As String = Environment.CurrentDirectory
    Private ReadOnly pasta As String = Path.Combine(Path.GetTempPath(), "Cipa2021-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly banco As String

    Protected Sub New()
        Dim origem = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cipa")
        Dim cipa = Directory.CreateDirectory(Path.Combine(pasta, "C:", "Cipa")).FullName
        For Each som In {"botao2.wav", "Urna.wav"}
            File.Copy(Path.Combine(origem, som), Path.Combine(cipa, som))
        Next
        banco = Path.Combine(cipa, "Cipa2021.accdb")
        Consulta(File.ReadAllText(Path.Combine(origem, "Cipa2021.sql")))
        Environment.CurrentDirectory = pasta
    End Sub

    ''' <summary>The voting screen as the program starts it: shown, so that Load runs.</summary>
    Protected Function Urna() As frmCipa2021
        Cipa2021.My.MyProject.Forms.frmCipa2021.Show()
        Return Cipa2021.My.MyProject.Forms.frmCipa2021
    End Function

    ''' <summary>Types a number and confirms it, as the voter does with Enter.</summary>
    Protected Shared Sub Vota(tela As frmCipa2021, numero As String)
        tela.TextBox1.Text = numero
        tela.btnConfirmar.PerformClick()
    End Sub

    ''' <summary>The voting screen with "00" typed, which shows the report.</summary>
    Protected Function Relatorio() As frmCipa2021
        Dim tela = Urna()
        tela.TextBox1.Text = "0"
        tela.TextBox1.Text = "00"
        Return tela
    End Function

    Protected Function Consulta(sql As String, ParamArray valores() As Object) As Object
        Using conexao As New SqliteConnection("Data Source=" & banco)
            conexao.Open()
            Using comando As New SqliteCommand(sql, conexao)
                For Each valor In valores
                    comando.Parameters.Add(New SqliteParameter With {.Value = valor})
                Next
                Return comando.ExecuteScalar()
            End Using
        End Using
    End Function

    Protected Function Votos(codigo As Integer) As Long
        Return Consulta("SELECT votos FROM Candidatos WHERE Codigo=?", codigo)
    End Function

    Protected Sub DaVotos(codigo As Integer, votos As Integer)
        Consulta("UPDATE Candidatos SET votos=? WHERE Codigo=?", votos, codigo)
    End Sub

    ''' <summary>Raises an event of a control or timer through its protected On method.</summary>
    Protected Shared Sub Dispara(alvo As Object, evento As String, args As EventArgs)
        alvo.GetType().GetMethod("On" & evento, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(alvo, {args})
    End Sub

    ''' <summary>Runs what shows a message box, closes the box once it is up and returns its text.</summary>
    Protected Shared Function Mensagem(mostra As Action) As String
        Dim texto As String = Nothing
        Using relogio As New Timer With {.Interval = 100}
            AddHandler relogio.Tick,
                Sub()
                    Dim caixa = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                    If caixa Is Nothing Then Return
                    relogio.Stop()
                    ' Mono's message box keeps its text in this private field.
                    texto = caixa.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caixa)
                    caixa.Close()
                End Sub
            relogio.Start()
            mostra()
        End Using
        Return texto
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Cipa2021.My.MyProject.Forms.frmTela = Nothing
        Cipa2021.My.MyProject.Forms.frmCipa2021 = Nothing
        Environment.CurrentDirectory = anterior
        Directory.Delete(pasta, True)
    End Sub

End Class

Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs each test on a thread of its own, so that My.Forms gives it new default instances, on a
' fresh Bibli.mdb made from Bibli.sql in the working folder, as the README's database step does.
Module Tela

    Public ReadOnly Property Forms As Bibli.My.MyProject.MyForms
        Get
            Return Bibli.My.MyProject.Forms
        End Get
    End Property

    Public Sub NaTela(ByVal teste As Action)
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        File.Delete("Bibli.mdb")
        Executar(File.ReadAllText("Bibli.sql"))
        Dim falha As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    ' Gives the thread its message queue first, as the program's own thread has one
                                    ' when Principal enables Timer1; Mono starts no timer on a thread without one.
                                    Application.DoEvents()
                                    teste()
                                Catch ex As Exception
                                    falha = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If falha IsNot Nothing Then Throw New Exception(falha.Message, falha)
    End Sub

    ' Runs sql on Bibli.mdb, the n-th value bound to @p<n>; returns the first column of each row.
    Public Function Executar(ByVal sql As String, ByVal ParamArray valores As Object()) As List(Of Object)
        Dim linhas As New List(Of Object)
        Using con As New SqliteConnection("Data Source=Bibli.mdb")
            con.Open()
            Dim cmd As New SqliteCommand(sql, con)
            For i As Integer = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            Using r = cmd.ExecuteReader()
                While r.Read()
                    linhas.Add(r(0))
                End While
            End Using
        End Using
        Return linhas
    End Function

    Public Sub Livro(ByVal titulo As String, ByVal autor As String, ByVal genero As String, ByVal volume As Integer, ByVal exemplar As Integer)
        Executar("insert into cadastro_livro (tituloLivro, autorLivro, generoLivro, volumeLivro, exemplarLivro) values (@p0, @p1, @p2, @p3, @p4)", titulo, autor, genero, volume, exemplar)
    End Sub

    Public Sub Leitor(ByVal nome As String, ByVal rg As Integer)
        Executar("insert into cadastro_leitor (nomeLeitor, enderecoLeitor, rgLeitor, telefoneLeitor) values (@p0, @p1, @p2, @p3)", nome, "Rua " & nome, rg, rg + 1)
    End Sub

    Public Sub Usuario(ByVal nome As String, ByVal rg As Integer)
        Executar("insert into cadastro_usuario (nomeUsuario, funcaoUsuario, rgUsuario) values (@p0, @p1, @p2)", nome, "Balconista", rg)
    End Sub

    ' Does acao and answers each message box that it shows; returns the text of each, after
    ' its caption and ": " where it has one.
    Public Function Mensagens(ByVal acao As Action) As List(Of String)
        Dim ditas As New List(Of String)
        Dim relogio As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler relogio.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If f.GetType().Name = "MessageBoxForm" Then
                                             Dim texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                             ditas.Add(If(f.Text = "", "", f.Text & ": ") & texto)
                                             f.Close()
                                         End If
                                     Next
                                 End Sub
        relogio.Start()
        acao()
        relogio.Dispose()
        Return ditas
    End Function

    Public Function Clicar(ByVal botao As Button) As List(Of String)
        Return Mensagens(AddressOf botao.PerformClick)
    End Function

    Public Function Digitar(ByVal caixa As TextBox, ByVal texto As String) As List(Of String)
        Return Mensagens(Sub() caixa.Text = texto)
    End Function

    ' Shows Principal and opens a screen with its toolbar button, as the program does.
    Public Function Abrir(Of T As Form)(ByVal botao As Func(Of Bibli.Principal, ToolStripButton)) As T
        Forms.Principal.Show()
        botao(Forms.Principal).PerformClick()
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    ' The grid's values, one line per row, cells joined by "|".
    Public Function Linhas(ByVal grade As DataGridView) As List(Of String)
        Return grade.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToList()
    End Function

End Module

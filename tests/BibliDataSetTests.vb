''' <summary>
''' Rows added to the typed dataset's book table get the keys -1 and -2 in the order they were
''' added, and FindBycodLivro returns the same row object.
''' </summary>
Public Class BibliDataSetTests

    <Fact>
    Public Sub LinhasNovasGanhamChavesNegativasEFindByAsAcha()
        Dim ds As New Bibli.BibliDataSet()
        Dim iracema = ds.cadastro_livro.Addcadastro_livroRow("Iracema", "Alencar", "Romance", 1, 2)
        Dim dom = ds.cadastro_livro.Addcadastro_livroRow("Dom Casmurro", "Machado", "Drama", 3, 4)
        Assert.Equal({-1, -2}, {iracema.codLivro, dom.codLivro})
        Assert.Same(dom, ds.cadastro_livro.FindBycodLivro(-2))
    End Sub

End Class

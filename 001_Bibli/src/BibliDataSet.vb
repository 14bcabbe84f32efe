Partial Class BibliDataSet
End Class

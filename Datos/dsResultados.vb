Partial Class dsResultados

End Class

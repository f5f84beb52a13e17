Partial Class dsDao
End Class

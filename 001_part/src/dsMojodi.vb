Partial Class dsMojodi

End Class

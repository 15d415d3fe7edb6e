Partial Class UserRolesData
End Class

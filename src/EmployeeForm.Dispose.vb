' Releases the _components container on explicit disposal, then passes the same flag to the base
' form.
Partial Class EmployeeForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overridable Sub DisposeResources(ByVal disposing As Boolean)
        ' Skipped when disposing is false or no container exists.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class

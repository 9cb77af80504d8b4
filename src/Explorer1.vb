' Declares Explorer1 again without adding members, so the form's controls and disposal all come
' from its designer-generated partial declaration.
Class Explorer1

End Class

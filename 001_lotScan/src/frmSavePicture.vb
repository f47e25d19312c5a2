''' <summary>
''' Friend restricts this class to its own assembly, where any code can set or read its public Image
''' field img directly.
''' </summary>
Friend Class frmSavePicture
    Private Const fn As String = "Sauvegarde de l'image"
    Public img As Image
End Class

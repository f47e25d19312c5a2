' Declares the Form1 class, which adds no members here.
Imports BibCommons

Public Class Form1

End Class

' Stand-in for Autodesk Inventor's automation object, a CAD system that is not rebuilt here:
' CreateObject("Inventor.Application") makes it, and it only says when it is made visible.
Namespace Inventor
    Public Class Application
        Public WriteOnly Property Visible As Boolean
            Set(ByVal value As Boolean)
                Console.WriteLine("Inventor.Application.Visible = " & value)
            End Set
        End Property
    End Class
End Namespace

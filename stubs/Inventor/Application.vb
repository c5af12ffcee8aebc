' Stand-in for Autodesk Inventor's automation object, a CAD system that is not rebuilt here:
' CreateObject("Inventor.Application") makes it, and it only says when it is made visible.
Namespace Inventor
    Public Class Application
        Private mVisible As Boolean

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Console.WriteLine("Inventor.Application.Visible = " & value)
            End Set
        End Property
    End Class
End Namespace

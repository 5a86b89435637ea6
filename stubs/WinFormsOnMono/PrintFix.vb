' Stands in for what a printed page's Graphics does on .NET and Mono's (libgdiplus) doesn't: its page unit, Display,
' is a hundredth of an inch for text too. libgdiplus places text at a point (1/72 inch) a unit, while it clips text to
' its layout rectangle where the rectangle is, in hundredths: text drawn in a rectangle (a receipt's item cells) falls
' out of its own clip and prints blank, and other text lands 1.39 times too far (past the paper's right and lower
' part). Each page is drawn in points scaled to hundredths, where text, shapes and clips land where .NET puts them
' (libgdiplus scales the text's size with them: it prints at 72% of its size).
Imports System.Drawing.Printing
Imports System.Reflection

Namespace Global.RetailPlus
    Public NotInheritable Class PrintFix
        Inherits PrintController

        Private ReadOnly standard As PrintController

        Private Sub New(standard As PrintController)
            Me.standard = standard
        End Sub

        ' A document that prints to a printer (a window's, found when it opens or joins the main window, or one that a
        ' stand-in prints) prints its pages through this.
        Public Shared Sub Watch(doc As PrintDocument)
            If TypeOf doc.PrintController Is StandardPrintController Then doc.PrintController = New PrintFix(doc.PrintController)
        End Sub

        Friend Shared Sub Watch(c As Control)
            For Each field In c.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(x) x.FieldType Is GetType(PrintDocument))
                If field.GetValue(c) IsNot Nothing Then Watch(CType(field.GetValue(c), PrintDocument))
            Next
        End Sub

        Public Overrides Function OnStartPage(document As PrintDocument, e As PrintPageEventArgs) As Graphics
            Dim g = standard.OnStartPage(document, e)
            g.PageUnit = GraphicsUnit.Point
            g.ResetTransform()
            g.ScaleTransform(72 / 100, 72 / 100)
            Return g
        End Function

        Public Overrides Sub OnStartPrint(document As PrintDocument, e As PrintEventArgs)
            standard.OnStartPrint(document, e)
        End Sub

        Public Overrides Sub OnEndPage(document As PrintDocument, e As PrintPageEventArgs)
            standard.OnEndPage(document, e)
        End Sub

        Public Overrides Sub OnEndPrint(document As PrintDocument, e As PrintEventArgs)
            standard.OnEndPrint(document, e)
        End Sub
    End Class
End Namespace

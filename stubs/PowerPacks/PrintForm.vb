' Visual Basic Power Packs の PrintForm (Microsoft.VisualBasic.PowerPacks.Printing.PrintForm) の代わり。
' プリンターの代わりに、画面上のフォームの画像を exe のフォルダーの output に PNG (フォーム名.png) で書き出す。
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
            FullWindow
        End Enum

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' 引数なしの Print で印刷するフォーム。
        ''' </summary>
        Public Property Form As Form

        ''' <summary>
        ''' どの値でも、出力は PNG ファイル。
        ''' </summary>
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        Public Sub Print()
            Print(Form, PrintOption.ClientAreaOnly)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            ' PowerPacks と同じく、画面に見えているままのフォームを写す
            Dim area As Rectangle = If(printFormOption = PrintOption.FullWindow, printForm.Bounds, printForm.RectangleToScreen(printForm.ClientRectangle))
            Dim folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "output")
            IO.Directory.CreateDirectory(folder)
            Using image As New Bitmap(area.Width, area.Height)
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                ' The file is named after the form's Name, so each print of the same form
                ' overwrites the previous file.
                image.Save(IO.Path.Combine(folder, printForm.Name & ".png"), Imaging.ImageFormat.Png)
            End Using
        End Sub

    End Class

End Namespace

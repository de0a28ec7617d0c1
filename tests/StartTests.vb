''' <summary>
''' Starting the program shows the canvas titled Site Creator, with the palette visible and owned by
''' it, and makes the temp folder beside the program.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartFormOpensWithThePaletteOverIt()
        Run(Sub()
                Dim canvas = Start()
                Assert.True(canvas.Visible)
                Assert.Equal("Site Creator", canvas.Text)
                Assert.True(Forms.tools.Visible)
                Assert.Same(canvas, Forms.tools.Owner)
                Assert.True(Directory.Exists(StartupFile("temp")))
            End Sub)
    End Sub
End Class

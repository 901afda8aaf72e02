' Starts the program: each whole triple of command-line arguments (表情 年齢 性別) becomes one face card.
Public Class MainWindow
    Public Sub New()

        InitializeComponent()

        Dim args = Environment.GetCommandLineArgs()
        For i = 1 To args.Length - 3 Step 3
            WP_人.Children.Add(New Human(args(i), args(i + 1), args(i + 2)))
        Next

    End Sub
End Class

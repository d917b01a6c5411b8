Namespace My
    ' Names the form that the compiler's My.MyApplication.Main opens at start.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FinderForBridgePBNdeals.PBNfinderMain
        End Sub
    End Class
End Namespace

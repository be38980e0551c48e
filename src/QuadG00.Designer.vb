<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuadG00
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Der Inhalt dieser Seite ist nicht Teil dieses Projekts; sie trägt nur ihre Überschrift.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'QuadG00
        '
        Me.Name = "QuadG00"
        Me.Text = "Quadratische Gleichungen Inhalt Seite 1"
        Me.ResumeLayout(False)

    End Sub
End Class

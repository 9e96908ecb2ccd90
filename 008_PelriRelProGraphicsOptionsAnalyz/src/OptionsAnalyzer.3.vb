Imports System
Imports System.Windows.Forms
Imports Janus.Windows.GridEX
Imports PelriRel.ProGraphics.OptionsAnalyzer.OptionsBus
Imports PelriRel.ProGraphics.OptionsAnalyzer.Probability

Partial Public Class OptionsAnalyzer
    Inherits UserControl
    Implements IOptionsAnalyzerView

End Class

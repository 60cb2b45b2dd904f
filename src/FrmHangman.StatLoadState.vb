Partial Class FrmHangman
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Carries one loaded history row and the word list from the background load to the form, where
    ''' it is applied.
    ''' </summary>
    Friend NotInheritable Class StatLoadState
        Public StatItem As System.Windows.Forms.ListViewItem
        Public StatLines As String()
        Public Owner As FrmHangman
        Public Loader As MethodInvoker

        ''' <summary>
        ''' Copies only StatItem and StatLines; Owner and Loader stay Nothing, and a Nothing argument
        ''' leaves every field empty. Set Owner before calling UpdateLoadProgress.
        ''' </summary>
        Public Sub New(other As StatLoadState)
            If other IsNot Nothing Then
                StatItem = other.StatItem
                StatLines = other.StatLines
            End If
        End Sub

        ''' <summary>
        ''' Touches form controls, so it must run on the UI thread. StatLines must be non-empty and
        ''' hold at least as many lines as rows in lvStat, or the Value setter throws.
        ''' </summary>
        Friend Sub UpdateLoadProgress()
            ' The row is added first so the counts below include it.
            Owner.lvStat.Items.Add(StatItem)
            ' For example, 30 rows against 120 lines shows 25%.
            Owner.lblLoadingStatus.Text = "Загружается журнал игр... " & Math.Round(Owner.lvStat.Items.Count / StatLines.Count() * 100, 0).ToString() & "%"
            ' Maximum is set before Value so Value is checked against the current line count.
            Owner.pbLoadingStatus.Maximum = StatLines.Count()
            Owner.pbLoadingStatus.Value = Owner.lvStat.Items.Count
        End Sub
    End Class
End Class

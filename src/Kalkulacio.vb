''' <summary>
''' Form that searches for three whole-number rates whose sum, each multiplied by its hour count,
''' equals a given total cost. Each rate runs from its own minimum up to that minimum plus one
''' shared maximum deviation, and every matching triple is listed in the grid. The other buttons
''' clear groups of input fields along with the grid, or end the application.
''' </summary>
Public Class Kalkuláció

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Every field must hold a whole number; on an empty, non-numeric or fractional one a message is shown
    ''' and nothing is calculated.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For Each mezo As System.Windows.Forms.TextBox In {eminnorm, gyminnorm, tminnorm, elteres, egykolt, elmora, gyakora, trora}
            ' Int64.TryParse rejects empty, non-numeric and fractional text such as 2.5, so the
            ' CLng conversions below only ever receive valid integers.
            If Not Int64.TryParse(mezo.Text, Nothing) Then
                MsgBox("Minden mezőbe egész számot írjon!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Next
        Dim egykoltseg As Int64
        Dim elmoraosszes As Int64 'elmélet órák száma

        Dim maxelteres As Int64 'maximális eltérés
        Dim gyakoraosszes As Int64 'gyakorlat órák száma

        Dim elminnorma As Int64 'minimális norma
        Dim gyminnorma As Int64
        Dim tminnorma As Int64

        Dim egyesnorma As Int64
        Dim ketesnorma As Int64
        Dim haromasnorma As Int64

        Dim vegnorma As Int64

        Dim i1, i2, i3, troraosszes As Int64
        Dim indeces As Integer = tablazat.Rows.Add() ' hozzáad egy üres sort

        '- beadott adatok beolvasása
        elminnorma = CLng(eminnorm.Text)
        gyminnorma = CLng(gyminnorm.Text)
        tminnorma = CLng(tminnorm.Text)
        maxelteres = CLng(elteres.Text)
        egykoltseg = CLng(egykolt.Text)
        elmoraosszes = CLng(elmora.Text)
        gyakoraosszes = CLng(gyakora.Text)
        troraosszes = CLng(trora.Text)
        '- maxálási részadatok számítása
        egyesnorma = (elminnorma + maxelteres)
        ketesnorma = (gyminnorma + maxelteres)
        haromasnorma = (tminnorma + maxelteres)

        ' The grid is emptied and writing restarts at row 0, so each click shows only the matches
        ' for the current inputs.
        indeces = 0
        tablazat.Rows.Clear()
        '- ciklusok ahol a lehetséges egyesnormák megtalálhatók
        For i1 = elminnorma To egyesnorma Step 1
            For i2 = gyminnorma To ketesnorma Step 1
                For i3 = tminnorma To haromasnorma Step 1
                    vegnorma = (i1 * elmoraosszes + i2 * gyakoraosszes + i3 * troraosszes)

                    If vegnorma = egykoltseg Then
                        ' The insert index grows by one per match, so rows appear in loop order,
                        ' with i1 changing slowest and i3 fastest.
                        tablazat.Rows.Insert(indeces, i1, i2, i3)
                        tablazat.Rows(indeces).Cells(0).Value = i1
                        tablazat.Rows(indeces).Cells(1).Value = i2
                        tablazat.Rows(indeces).Cells(2).Value = i3
                        indeces = indeces + 1
                    End If

                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' End stops the whole application immediately, without raising form closing events.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End
    End Sub

    ''' <summary>
    ''' Clears all eight inputs and the results.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        eminnorm.Text = ""
        gyminnorm.Text = ""
        tminnorm.Text = ""
        elteres.Text = ""
        egykolt.Text = ""
        elmora.Text = ""
        gyakora.Text = ""
        trora.Text = ""
        tablazat.Rows.Clear()
    End Sub

    Private Sub eminnorm_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eminnorm.TextChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        eminnorm.Text = ""
        gyminnorm.Text = ""
        tminnorm.Text = ""
        elteres.Text = ""
        egykolt.Text = ""
        tablazat.Rows.Clear()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tablazat.CellContentClick

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Clears only the three hour counts and keeps the minimums, deviation and cost.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        elmora.Text = ""
        gyakora.Text = ""
        trora.Text = ""
        tablazat.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Clears the three minimums and the deviation, while the cost and hour counts stay for a new
    ''' search.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        eminnorm.Text = ""
        gyminnorm.Text = ""
        tminnorm.Text = ""
        elteres.Text = ""
        tablazat.Rows.Clear()
    End Sub
End Class

''' <summary>
''' A dialog that shows one of two result texts, an answer text, and a column of link labels built
''' from a semicolon-separated reference string. Callers set OK, Spravne, Spatne, Doplnek and Odkaz
''' before ShowDialog. Load then removes the previous labels, normalizes Odkaz and adds one label
''' per part. Clicking a label turns its text into a file name with an anchor and opens it under
''' frmMainMDI.BiblePath in Internet Explorer.
''' </summary>
Public Class frmMyMsgBox
    Public OK As Integer
    Public Spravne, Spatne As String
    Public Doplnek As String
    Public Odkaz As String
    Private m_ControlCount As Integer
    Private m_Location As Point

    Private SumalblHeight As Integer
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Load is raised on every ShowDialog, so the links of the previous answer are removed first.
    ''' </summary>
    Private Sub frmMyMsgBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OK equal to 1 shows Spravne; any other value, including the default 0, shows Spatne.
        If OK = 1 Then lblSpravne.Text = Spravne Else lblSpravne.Text = Spatne
        tbAnswer.Text = Doplnek

        ' AddLinkLabel names its labels "b1" to "bN", so the count from the last showing is enough
        ' to remove each of them by key.
        For i As Integer = 1 To m_ControlCount
            Controls.RemoveByKey("b" & i.ToString)
        Next
        m_ControlCount = 0
        ' Normalizing before the split turns "; " into ";", so the parts have no leading spaces.
        Znaky()
        ' An empty Odkaz leaves no labels and the count at zero.
        If Odkaz = "" Then Exit Sub
        For Each Cast As String In Odkaz.Split(";"c)
            m_ControlCount += 1
            AddLinkLabel(Cast, m_ControlCount)
        Next
    End Sub

    Private Sub AddLinkLabel(ByVal Desc As String, ByVal i As Integer)
        Dim oLinkLabel As New LinkLabel()

        oLinkLabel.Name = "b" & i.ToString
        oLinkLabel.Text = Desc
        ' Tag keeps the text that the click handler parses.
        oLinkLabel.Tag = Desc


        oLinkLabel.Height = llbl0.Height
        oLinkLabel.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))

        ' Labels stack below tbAnswer, one llbl0 height apart, so label 3 sits at the bottom of
        ' tbAnswer plus twice that height.
        oLinkLabel.Location = New Point(tbAnswer.Location.X - 1, tbAnswer.Location.Y + tbAnswer.Height + (i - 1) * llbl0.Height)

        AddHandler oLinkLabel.Click, AddressOf myLinkLabelHandler_Click
        AddHandler oLinkLabel.DoubleClick, AddressOf myLinkLabelHandler_DoubleClick
        Controls.Add(oLinkLabel)
        oLinkLabel.BringToFront()
    End Sub
    Private Sub myLinkLabelHandler_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        If TypeOf (sender) Is LinkLabel Then


            Dim Rozsah As String()


            ' Only the part before the first "-" is used, so "Gn 1,5-7" becomes "Gn 1,5".
            Rozsah = sender.Tag.Split(New Char() {"-"c})
            ' "Gn 1,5" becomes "Gn1.htm#5". "Gn 3" is completed to "Gn3.htm#1", and a bare "Gn" to
            ' "Gn1.htm#1".
            If System.Text.RegularExpressions.Regex.IsMatch(Rozsah(0), "^\d?([a-zA-Z])([a-zA-Z])?([a-zA-Z])?\s\d\d?\d?,\d\d?\d?$") Then
                Rozsah(0) = Rozsah(0).Replace(" ", "")
                Rozsah(0) = Rozsah(0).Replace(",", ".htm#")
            ElseIf System.Text.RegularExpressions.Regex.IsMatch(Rozsah(0), "^\d?([a-zA-Z])([a-zA-Z])?([a-zA-Z])?\s\d\d?\d?$") Then
                Rozsah(0) = Rozsah(0) & ",1"
                Rozsah(0) = Rozsah(0).Replace(" ", "")
                Rozsah(0) = Rozsah(0).Replace(",", ".htm#")
            ElseIf System.Text.RegularExpressions.Regex.IsMatch(Rozsah(0), "^\d?([a-zA-Z])([a-zA-Z])?([a-zA-Z])?$") Then
                Rozsah(0) = Rozsah(0) & " 1,1"
                Rozsah(0) = Rozsah(0).Replace(" ", "")
                Rozsah(0) = Rozsah(0).Replace(",", ".htm#")
            Else

            End If
            ' Text that matches no pattern, such as "index.htm", is appended as it stands.
            Process.Start("iexplore", frmMainMDI.BiblePath & Rozsah(0))
        End If


    End Sub

    Private Sub myLinkLabelHandler_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        myLinkLabelHandler_Click(Me, e)

    End Sub

  
    ''' <summary>
    ''' Maps Ž, Ř, Př and Pís to ASCII letters, collapses runs of spaces, and strips spaces around
    ''' commas and semicolons. It also turns "viz Bible" into "index.htm".
    ''' </summary>
    Private Sub Znaky()
        Odkaz = Odkaz.Replace("Ž", "Z")
        Odkaz = Odkaz.Replace("Žd", "Zd")
        Odkaz = Odkaz.Replace("Ř", "R")
        Odkaz = Odkaz.Replace("Př", "Pr")
        Odkaz = Odkaz.Replace("Pís", "Pis")
        Odkaz = Odkaz.Replace("   ", " ")
        Odkaz = Odkaz.Replace("   ", " ")
        Odkaz = Odkaz.Replace("  ", " ")

        Odkaz = Odkaz.Replace(", ", ",")
        Odkaz = Odkaz.Replace(" ,", ",")
        Odkaz = Odkaz.Replace("; ", ";")
        Odkaz = Odkaz.Replace(" ;", ";")
        Odkaz = Odkaz.Replace("viz Bible", "index.htm")
        Odkaz = Odkaz.Trim
        Odkaz = Odkaz.TrimEnd
        Odkaz = Odkaz.TrimStart
    End Sub
End Class

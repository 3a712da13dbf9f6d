' Edits the index of one country-by-domain ordering record in a modeless form. ShowCOByDomain must
' run first, because it stores the record that every other member reads, then fills the labels and
' shows the form. OK writes the validated index back into that same record, while Cancel closes
' without changing it.
Imports WebContentLib
Public Class frmCountryOrderByDomain
    Private _CountryOrderByDomain As CountryOrderByDomain

    Private ReadOnly Property MyCountryOrderByDomain() As CountryOrderByDomain
        Get
            Return _CountryOrderByDomain
        End Get
    End Property

    Friend Sub ShowCOByDomain(ByVal CountryOrderByDomain As CountryOrderByDomain)
        _CountryOrderByDomain = CountryOrderByDomain

        lblCountryCode.Text = MyCountryOrderByDomain.CountryCode
        LoadWebDomain()

        txtIdx.Text = MyCountryOrderByDomain.Idx.ToString

        ToolStripStatusLabel1.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadWebDomain()
        Dim WebDomain As WebDomain

        ' Scans the whole list. If no code matches, the label keeps its prior text, and if several
        ' match, the last one's description wins.
        For Each WebDomain In theSystem.WebDomainList
            If WebDomain.DomainCode = MyCountryOrderByDomain.DomainCode Then
                lblWebDomain.Text = WebDomain.Description
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        ' This runs only after ValidateEntry passes, so CInt gets numeric text whose rounded value
        ' fits a Short.
        MyCountryOrderByDomain.Idx = CInt(txtIdx.Text)

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If txtIdx.Text.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Index"
            txtIdx.Focus()
            Return False
        End If

        If Not IsNumeric(txtIdx.Text) Then
            ToolStripStatusLabel1.Text = "Please enter valid Index. The Index must be numeric"
            txtIdx.Focus()
            txtIdx.SelectAll()
            Return False
        End If

        Dim IdxValue As Double = CDbl(txtIdx.Text)
        ' The bounds follow CInt's round-half-to-even. 32767.4 passes and becomes 32767, but
        ' 32767.5 is rejected because it would round to 32768. -32768.5 passes and rounds to
        ' -32768.
        If IdxValue < Short.MinValue - 0.5 OrElse IdxValue >= Short.MaxValue + 0.5 Then
            ToolStripStatusLabel1.Text = "Please enter valid Index. The Index is out of range"
            txtIdx.Focus()
            txtIdx.SelectAll()
            Return False
        End If

        Return True
    End Function
End Class

''' <summary>
''' The company screen: picks, adds and saves companies. The company picked here (companylast)
''' is the one a new building takes when it is saved on frm_building.
''' </summary>
Public Class frm_company_info
    Public companylast As Integer

    ''' <summary>Before a save: each bound control's value goes to its row, as on .NET (MonoBindings).</summary>
    Public Shadows Function Validate() As Boolean
        WriteValues(Me)
        Return True
    End Function

    Private Sub frm_company_info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FixBindings(Me)
        Me.TblcompanyinfoTableAdapter.Fill(Me.SyvatiadbDataSet.tblcompanyinfo)
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Me.Validate()
        Me.TblcompanyinfoBindingSource.EndEdit()
        Me.TblcompanyinfoTableAdapter.Update(Me.SyvatiadbDataSet.tblcompanyinfo)
    End Sub

    Private Sub TblcompanyinfoBindingSource_CurrentItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblcompanyinfoBindingSource.CurrentItemChanged, TblcompanyinfoBindingSource.ListChanged
        ' A new company's key is negative until it is saved; the save gives it its own.
        If TblcompanyinfoBindingSource.Current IsNot Nothing AndAlso TblcompanyinfoBindingSource.Current("PKcompanyInfo") > 0 Then
            companylast = TblcompanyinfoBindingSource.Current("PKcompanyInfo")
        End If
    End Sub
End Class

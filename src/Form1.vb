Public Class Form1

    ' Mono's WinForms differs from Windows in a few places that stop a job; those are mended under it only.
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Private Sub DemoPREDBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DemoPREDBindingNavigatorSaveItem.Click
        Me.Validate()
        Try
            ' Mono's Validate is a stub, so the focused control's bindings are written here as well.
            If OnMono AndAlso Me.ActiveControl IsNot Nothing Then
                For Each binding As Binding In Me.ActiveControl.DataBindings
                    binding.WriteValue()
                Next
            End If
            ' Validate (with WriteValue) and EndEdit first push the focused control and the current row
            ' into the table. Without them, Update misses the last edit.
            Me.DemoPREDBindingSource.EndEdit()
            Me.DemoPREDTableAdapter.Update(Me.DemoPREDDataSet.demoPRED)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid shows no rows after a fill while it has its new-row line, and Mono cannot parse
        ' an empty box into a number column (Windows stores NULL), so the focus would stay trapped in it.
        If OnMono Then
            Me.DemoPREDDataGridView.AllowUserToAddRows = False
            For Each box As TextBox In New TextBox() {Gene_positionTextBox, TmTextBox, InsertionTextBox, DeletionTextBox}
                AddHandler box.DataBindings(0).Parse, Sub(s, ev) If "".Equals(ev.Value) Then ev.Value = DBNull.Value
            Next
        End If
        Me.DemoPREDTableAdapter.Fill(Me.DemoPREDDataSet.demoPRED)

    End Sub

    Private Sub DemoPREDBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DemoPREDBindingSource.ListChanged
        ' Under Mono, Add new stays on the old record and Delete moves past the next one, away from
        ' the grid; on Windows the new record, or the one after the deleted one, becomes current.
        If OnMono AndAlso (e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted OrElse e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.DemoPREDBindingSource(e.NewIndex), DataRowView).IsNew) Then
            Me.DemoPREDBindingSource.Position = e.NewIndex
        End If
        ' With no record left, Mono keeps the last one's values in the detail boxes; Windows empties them.
        If OnMono AndAlso Me.DemoPREDBindingSource.Count = 0 Then
            For Each binding As Binding In Me.DemoPREDBindingSource.CurrencyManager.Bindings
                binding.Control.Text = ""
            Next
        End If
    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator ignores a position typed in its box; Windows moves there on Enter.
        Dim position As Integer
        If OnMono AndAlso e.KeyCode = Keys.Enter AndAlso Integer.TryParse(BindingNavigatorPositionItem.Text, position) Then
            Me.DemoPREDBindingSource.Position = position - 1
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim Original_ID As String = Original_IDToolStripTextBox.Text
        ' "%" is the SQL LIKE wildcard. An empty box or "ALL" becomes it.
        If Original_ID = "" Then
            Original_ID = "%"
        End If

        Dim Type As String = TypeList.Text
        If Type = "ALL" Then
            Type = "%"
        End If
        Dim Element As String = ElementList.Text
        If Element = "ALL" Then
            Element = "%"
        End If
        Dim Family As String = FamilyList.Text
        If Family = "ALL" Then
            Family = "%"
        End If
        Dim Chromosome As String = ChromosomeList.Text
        If Chromosome = "ALL" Then
            Chromosome = "%"
        End If
        Dim Locus As String = LocusToolStripTextBox.Text
        If Locus = "" Then
            Locus = "%"
        End If
        Dim Accesion As String = AccesionToolStripTextBox.Text
        If Accesion = "" Then
            Accesion = "%"
        End If
        Dim Frequency As String = FrequencyList.Text
        If Frequency = "ALL" Then
            Frequency = "%"
        End If
        ' Display names map to the stored codes. The match is exact and case-sensitive, so any
        ' other typed text is passed on unchanged.
        If Frequency = "High" Then
            Frequency = "HF"
        End If
        If Frequency = "Medium" Then
            Frequency = "IF"
        End If
        If Frequency = "Low" Then
            Frequency = "LF"
        End If

        Dim Gene As String = GeneToolStripTextBox.Text

        If Gene = "" Then
            Gene = "%"
        End If

        Try
            ' ClearBeforeFill is set, so the results replace the table and unsaved changes are
            ' lost.
            DemoPREDTableAdapter.Find(Me.DemoPREDDataSet.demoPRED, Original_ID, Type, Element, Family, Chromosome, Locus, Accesion, Frequency, Gene)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' This also clears the table first, so unsaved changes are lost.
        DemoPREDTableAdapter.Fill(Me.DemoPREDDataSet.demoPRED)

    End Sub

End Class

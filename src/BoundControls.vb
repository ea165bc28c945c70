''' <summary>
''' Makes data binding and docking work under Mono as the forms expect them to work.
''' </summary>
Friend Module BoundControls

    ''' <summary>
    ''' The forms edit their rows by setting the text of bound controls. Under Mono a binding writes
    ''' that text back to its row only when it updates on every change: moving the position,
    ''' Validate and EndEdit leave the row as it was. Such a binding also writes back each value it
    ''' shows, which marks rows that nobody changed as changed; it is kept from doing so. Mono also
    ''' fails to show a missing picture unless its binding has a picture to show instead, leaves
    ''' AddNew's new row off the position that the bound controls edit, and leaves the text of the
    ''' last row in the bound controls when their list is emptied.
    ''' </summary>
    Friend Sub AdaptBindings(ByVal parent As Control)
        For Each control As Control In parent.Controls
            For Each binding As Binding In control.DataBindings
                binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                ' A value is shown between Format and BindingComplete. Mono raises BindingComplete only
                ' when formatting is on, as the designer asks and Mono's Binding does not keep.
                binding.FormattingEnabled = True
                AddHandler binding.Format, Sub(sender, e) CType(sender, Binding).DataSourceUpdateMode = DataSourceUpdateMode.Never
                AddHandler binding.BindingComplete, Sub(sender, e) CType(sender, Binding).DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
                If binding.PropertyName = "Image" Then
                    binding.NullValue = New Bitmap(1, 1)
                End If
                Dim source = CType(binding.DataSource, BindingSource)
                AddHandler source.ListChanged,
                    Sub(sender, e)
                        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
                            source.Position = e.NewIndex
                        End If
                        If source.Count = 0 AndAlso binding.PropertyName = "Text" Then
                            binding.Control.Text = ""
                        End If
                    End Sub
            Next
            AdaptBindings(control)
        Next
    End Sub

    ''' <summary>
    ''' Under Mono a control that is undocked takes back the bounds the designer gave it, but its
    ''' window stays where the dock put it; a move away and back moves the window too.
    ''' </summary>
    Friend Sub KeepPlaceWhenUndocked(ByVal control As Control)
        AddHandler control.DockChanged,
            Sub()
                If control.Dock = DockStyle.None Then
                    Dim designed = control.Bounds
                    control.Left += 1
                    control.Bounds = designed
                End If
            End Sub
    End Sub

    ''' <summary>
    ''' Under Mono a list bound to a relation neither follows the parent's current row nor works
    ''' when the parent is empty as it is made; this binds the child table instead and keeps it
    ''' filtered to the rows of the parent's current row.
    ''' </summary>
    Friend Sub FollowParent(ByVal child As BindingSource)
        Dim parent = CType(child.DataSource, BindingSource)
        ' Mono may have dropped the child's DataMember; the parent table has one relation.
        Dim relation = CType(parent.DataSource, DataSet).Tables(parent.DataMember).ChildRelations(0)
        Dim parentColumn = relation.ParentColumns(0).ColumnName
        Dim filter = Sub()
                         Dim row = TryCast(parent.Current, DataRowView)
                         child.Filter = relation.ChildColumns(0).ColumnName & If(row Is Nothing, " IS NULL AND 1 = 0", " = '" & CStr(row(parentColumn)) & "'")
                     End Sub
        child.DataMember = ""
        child.DataSource = relation.ChildTable
        filter()
        AddHandler parent.CurrentChanged, Sub() filter()
    End Sub
End Module

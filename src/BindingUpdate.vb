''' <summary>
''' Under .NET, ending an edit (BindingSource.EndEdit, EndCurrentEdit) first carries into its row
''' what the code wrote into a bound control; Mono's Windows Forms carries a value only when the
''' control is validated. The forms that write into bound controls from code have their bindings
''' carry each change at once instead, so that the edit they end holds it under both.
''' </summary>
Friend Module BindingUpdate

    Friend Sub UpdateOnChange(ByVal parent As Control)
        For Each child As Control In parent.Controls
            For Each binding As Binding In child.DataBindings
                binding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
            UpdateOnChange(child)
        Next
    End Sub
End Module

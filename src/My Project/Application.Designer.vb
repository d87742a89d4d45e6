Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Calculate_Your_Daily_Calorie_Requirement.CalorieRequirement
        End Sub

    End Class

End Namespace

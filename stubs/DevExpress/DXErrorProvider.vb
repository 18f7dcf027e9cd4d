' Stand-in for DevExpress: DXValidationProvider, which marks each control that breaks its rule
' with the rule's ErrorText through a WinForms ErrorProvider. Own code.
Namespace XtraEditors.DXErrorProvider
    Public Enum ConditionOperator
        IsNotBlank
    End Enum

    Public Enum ValidationMode
        Manual
    End Enum

    Public Class ConditionValidationRule
        Public Property ConditionOperator As ConditionOperator
        Public Property ErrorText As String

        ''' <summary>IsNotBlank, the one condition that the forms set: the control holds some text.</summary>
        Public Function Validate(control As Control) As Boolean
            Return Not String.IsNullOrWhiteSpace(control.Text)
        End Function
    End Class

    Public Class DXValidationProvider
        Inherits ErrorProvider

        Private ReadOnly rules As New Dictionary(Of Control, ConditionValidationRule)

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property ValidationMode As ValidationMode

        Public Sub SetValidationRule(control As Control, rule As ConditionValidationRule)
            rules(control) = rule
        End Sub

        ''' <summary>Checks every rule; True when all hold.</summary>
        Public Function Validate() As Boolean
            Dim valid = True
            For Each rule In rules
                Dim holds = rule.Value.Validate(rule.Key)
                SetError(rule.Key, If(holds, "", rule.Value.ErrorText))
                valid = valid AndAlso holds
            Next
            Return valid
        End Function
    End Class
End Namespace

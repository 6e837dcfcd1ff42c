Imports ProcItemForm
Imports ProcItemForm.ProcItem


Partial Public Class NormalForm
    Inherits ProcItemForm.ProcItemForm

End Class

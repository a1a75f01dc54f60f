''' <summary>
''' The selection window shows this wizard only while its wizard option is enabled, which it
''' never is for this product, and nothing reads values from it: an empty form.
''' </summary>
Public Class WLinux_wizard
    Inherits System.Windows.Forms.Form
End Class

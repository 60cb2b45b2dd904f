''' <summary>
''' A Sub without arguments, handed to Invoke to run on the form's thread.
''' </summary>
Public Delegate Sub VoidCallback()

Imports System.Net.Mail
Imports Renci.SshNet
Imports Renci.SshNet.Sftp

''' <summary>
''' Pairs with the designer partial that builds the fixed tool window's site fields, folder picker,
''' and Save and Delete buttons.
''' </summary>
Class Video

End Class

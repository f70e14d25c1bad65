Imports VeldaDex.com.ebay.developer
Namespace Global.VeldaDex
Partial Public NotInheritable Class SplashScreen

  ''' <summary>
  ''' AppVersion.Text is overwritten with its own formatted result, so the pattern is gone after
  ''' Load. "{1:00}" pads the minor number: version 2.5 shows "Version 2.05".
  ''' </summary>
  Private Sub SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Set up the dialog text at runtime according to the application's assembly information.  

    If My.Application.Info.Title <> "" Then
      ' Visual Basic compares Nothing as equal to "", so a missing title also falls back to the
      ' assembly name.
      ApplicationTitle.Text = My.Application.Info.Title
    Else
      ' If the application title is missing, use the application name, without the extension.
      ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
    End If

    ' Format the version information using the text set into the Version control at design time as the 
    '  formatting string.  This allows for effective localization if desired.

    AppVersion.Text = System.String.Format(AppVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)

    ' Copyright info from the assembly's application information, which is entered through the 
    '  Application property page, accessible from the project properties
    Copyright.Text = My.Application.Info.Copyright

  End Sub

End Class
End Namespace

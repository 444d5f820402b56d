Imports System.ComponentModel

Namespace DataSetUtil
  ''' <summary>
  ''' Each method tests its own key token, so a runtime matching neither token makes both methods
  ''' return False.
  ''' </summary>
  Public Class DesignerUtil

#Region "Designer Helpers"

    ''' <summary>
    ''' Checks if the current process is a design time process or runtime process
    ''' </summary>
    ''' <returns>True if process is Design Time process, and False otherwise</returns>
    Public Shared Function IsDesignTime() As Boolean
      Dim ainfo As Reflection.Assembly = GetType(Integer).Assembly
      ' FullName ends with the PublicKeyToken, and ToUpper makes the hex comparison ignore case.
      If ainfo IsNot Nothing AndAlso ainfo.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
        ' mscorlib key
        Return True
      End If
      Return False
    End Function


    ''' <summary>
    ''' Checks if the current proces is a runtime process or design time process
    ''' </summary>
    ''' <returns>True if process is Run Time process, and False otherwise</returns>
    Public Shared Function IsRunTime() As Boolean
      Dim ainfo As Reflection.Assembly = GetType(Integer).Assembly
      ' This is not the negation of IsDesignTime.
      If ainfo IsNot Nothing AndAlso ainfo.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
        ' mscorlib key
        Return True
      End If
      Return False
    End Function

#End Region

  End Class
End Namespace

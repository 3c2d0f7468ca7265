''' <summary>
''' Configuration types used by <see cref="IConfigProvider">IConfigProvider</see>.
''' </summary>
Friend Class Config
    ''' <summary>
    ''' The kinds of COM server whose registration GetCOMRegPath looks up for a ProgID.
    ''' </summary>
    Public Enum COMType
        ''' <summary>An in-process (DLL) server.</summary>
        InprocServer32
        ''' <summary>A local (EXE) server.</summary>
        LocalServer32
    End Enum
End Class

Module Module1
    ''' <summary>
    ''' Reversed order: index 13 - n holds Dn, so D3 sits at 10.
    ''' </summary>
    Public stateBoxs() As PictureBox = {Form1.D13, Form1.D12, Form1.D11, Form1.D10, Form1.D9, Form1.D8, Form1.D7, Form1.D6, Form1.D5, Form1.D4, Form1.D3, Form1.D2, Form1.D1, Form1.D0}
    ''' <summary>
    ''' Must stay index-aligned with stateBoxs, one position per index.
    ''' </summary>
    Public dirLabels() As Label = {Form1.dir13, Form1.dir12, Form1.dir11, Form1.dir10, Form1.dir9, Form1.dir8, Form1.dir7, Form1.dir6, Form1.dir5, Form1.dir4, Form1.dir3, Form1.dir2, Form1.dir1, Form1.dir0}
End Module

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Starts MainForm as the program does, in a working folder that holds a KTYData.xml.
Friend Module TestForm
    Public ReadOnly Shipped As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "KTYData.xml"))

    'A new working folder holding data as KTYData.xml, with the form started in it.
    Function Open(ByVal data As String) As KTY81.MainForm
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        File.WriteAllText("KTYData.xml", data)
        Return Start()
    End Function

    'The form started in the current working folder.
    Function Start() As KTY81.MainForm
        Dim form As New KTY81.MainForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Sub ShowTab(ByVal form As KTY81.MainForm, ByVal page As TabPage)
        form.TabControl1.SelectedTab = page
        Application.DoEvents()
    End Sub

    'Types into a box as a user does: the box has the focus while its text changes.
    Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    'Clicks Apply Changes as a user does: the click takes the focus from the box typed in.
    Sub Apply(ByVal form As KTY81.MainForm)
        form.btApply.Focus()
        form.btApply.PerformClick()
    End Sub

    'The file that the Save button writes, with these sensors and rows.
    Function Data(ByVal ParamArray parts() As String) As String
        Return "<KTYDataset1 xmlns=""http://tempuri.org/DataSet1.xsd"">" & String.Concat(parts) & "</KTYDataset1>"
    End Function

    Function Sensor(ByVal id As Integer, ByVal name As String) As String
        Return $"<KTY81_X><Name>{name}</Name><ID>{id}</ID></KTY81_X>"
    End Function

    Function Row(ByVal id As Integer, ByVal temperature As Integer, ByVal rtyp As Integer) As String
        Return $"<KTY81Data><Temperature>{temperature}</Temperature><RTyp>{rtyp}</RTyp><ID>{id}</ID></KTY81Data>"
    End Function

    'Picks Rb and Rc by their row index, leaves Ra as it is, types Vs 5 and Is 0.001 and clicks Calculate.
    Sub Calculate(ByVal form As KTY81.MainForm, ByVal rb As Integer, ByVal rc As Integer)
        ShowTab(form, form.TabPage2)
        form.cmBRb.SelectedIndex = rb
        form.cmBRc.SelectedIndex = rc
        form.tbVs.Text = 5.ToString()
        form.tbIs.Text = 0.001.ToString()
        form.btCalculate.PerformClick()
    End Sub

    'Takes a step and closes each message box that it shows; gives back how many it showed.
    Function MessagesShown(ByVal stepTaken As Action) As Integer
        Dim shown As Integer
        Using closer As New Timer With {.Interval = 50, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                                            shown += 1
                                            box.Close()
                                        Next
                                    End Sub
            stepTaken()
        End Using
        Return shown
    End Function
End Module

''' <summary>
''' Checks the form as first opened: 18 crops with Alfalfa selected, its Latin name, and the title,
''' tab and irrigation labels. It also checks that picking another crop replaces the Latin name.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_fills_the_crop_list_selects_crop_13_and_labels_the_controls()
        Using f = Opened()
            Assert.Equal(18, f.ComboBox1.Items.Count)
            Assert.Equal("Alfalfa", f.ComboBox1.SelectedItem)
            Assert.Equal("Medicago sativa", f.ListBox9.Items(0))
            Assert.Equal("Energy balance of agriculture  I", f.Label1.Text)
            Assert.Equal("Results", f.TabPage5.Text)
            Assert.Equal("Pivot", f.irrig_type_clb.Items(2))
        End Using
    End Sub

    <Fact>
    Public Sub Picking_a_crop_shows_its_latin_name()
        Using f = Opened()
            f.ComboBox1.SelectedIndex = 9
            ' Single proves the earlier name is cleared rather than appended to.
            Assert.Equal("Pisum sativum", Assert.Single(f.ListBox9.Items))
        End Using
    End Sub

End Class

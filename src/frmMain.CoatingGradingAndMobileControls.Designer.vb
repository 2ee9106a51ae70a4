Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtGradingRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents DataGridGrading As System.Windows.Forms.DataGridView
    Friend WithEvents SubModuleArchitecturalCoating As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtArchitecturalCoatingRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents DataGridArchitecturalCoating As System.Windows.Forms.DataGridView
    Friend WithEvents ModuleMobile As System.Windows.Forms.TabPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TabMobile As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleVehicleTrips As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVehicleTripsRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGridVehicleTrips As System.Windows.Forms.DataGridView
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents SubModuleVehicleEF As System.Windows.Forms.TabPage
    Friend WithEvents TabVehicleEF As System.Windows.Forms.TabControl
    Friend WithEvents SubModuleVehicleEFAnnual As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVehicleEFAnnualRemarks As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridVehicleEFAnnual As System.Windows.Forms.DataGridView
    Friend WithEvents SubModuleVehicleEFSummer As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class

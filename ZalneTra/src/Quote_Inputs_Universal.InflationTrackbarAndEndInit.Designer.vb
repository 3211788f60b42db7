Partial Public Class Quote_Inputs_Universal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    Private Sub InitializeComponentPart14()

        Dim TrackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel8 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel9 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel10 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel11 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel12 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel13 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel14 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel15 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel16 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel17 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        '
        'sInflationTrackbar
        '
        TrackBarLabel1.Label = "1.00%"
        TrackBarLabel2.Label = "1.25%"
        TrackBarLabel2.Value = 1
        TrackBarLabel3.Label = "1.50%"
        TrackBarLabel3.Value = 2
        TrackBarLabel4.Label = "1.75%"
        TrackBarLabel4.Value = 3
        TrackBarLabel5.Label = "2.00%"
        TrackBarLabel5.Value = 4
        TrackBarLabel6.Label = "2.25%"
        TrackBarLabel6.Value = 5
        TrackBarLabel7.Label = "2.50%"
        TrackBarLabel7.Value = 6
        TrackBarLabel8.Label = "2.75%"
        TrackBarLabel8.Value = 7
        TrackBarLabel9.Label = "3.00%"
        TrackBarLabel9.Value = 8
        TrackBarLabel10.Label = "3.25%"
        TrackBarLabel10.Value = 9
        TrackBarLabel11.Label = "3.50%"
        TrackBarLabel11.Value = 10
        TrackBarLabel12.Label = "3.75%"
        TrackBarLabel12.Value = 11
        TrackBarLabel13.Label = "4.00%"
        TrackBarLabel13.Value = 12
        TrackBarLabel14.Label = "4.25%"
        TrackBarLabel14.Value = 13
        TrackBarLabel15.Label = "4.50%"
        TrackBarLabel15.Value = 14
        TrackBarLabel16.Label = "4.75%"
        TrackBarLabel16.Value = 15
        TrackBarLabel17.Label = "5.00%"
        TrackBarLabel17.Value = 16
        Me.sInflationTrackbar.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17,
            TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4, TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel11, TrackBarLabel12, TrackBarLabel13, TrackBarLabel14, TrackBarLabel15, TrackBarLabel16, TrackBarLabel17})
        Me.sInflationTrackbar.Properties.LargeChange = 4
        Me.sInflationTrackbar.Properties.LookAndFeel.SkinName = "Custom"
        Me.sInflationTrackbar.Properties.Maximum = 16
        Me.sInflationTrackbar.Properties.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.sInflationTrackbar.Properties.Tag = "1"
        Me.sInflationTrackbar.Properties.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.sInflationTrackbar.Size = New System.Drawing.Size(34, 93)
        Me.sInflationTrackbar.TabIndex = 251
        Me.sInflationTrackbar.Value = 8
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.Appearance.Options.UseFont = True
        '
        'Quote_Inputs_Universal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.PanelControl1)
        Me.DoubleBuffered = True
        Me.Name = "Quote_Inputs_Universal"
        Me.Size = New System.Drawing.Size(1158, 573)
        CType(Me.ErrorPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorPanel.ResumeLayout(False)
        CType(Me.gridProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PremiumsGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PremiumsGroupPanel.ResumeLayout(False)
        CType(Me.ImageCollection1616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection3232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PremiumPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PremiumPanel.ResumeLayout(False)
        CType(Me.cPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremium.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPremiumErrorMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tPremiumErrorMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPremiumErrorMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.targetPremiumPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.targetPremiumPanel.ResumeLayout(False)
        CType(Me.tTargetPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tTargetPanel.ResumeLayout(False)
        CType(Me.tTargetImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sTargetPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sTargetPanel.ResumeLayout(False)
        CType(Me.sTargetImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cTargetPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cTargetPanel.ResumeLayout(False)
        CType(Me.cTargetImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OtherBenefitsGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OtherBenefitsGroupPanel.ResumeLayout(False)
        CType(Me.cPartnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPartnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cOtherBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sNfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cNfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sPsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cPsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModeGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModeGroupPanel.ResumeLayout(False)
        CType(Me.cModeMonthly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeMonthly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeQuarterly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeSemiAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeAnnual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sModeImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cModeImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RopGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RopGroupPanel.ResumeLayout(False)
        CType(Me.cRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopMmbX3LessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopBeforeAge65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopLessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopMmbX3LessClaims.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopNone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRopImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRopImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateclassGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RateclassGroupPanel.ResumeLayout(False)
        CType(Me.cRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassPreferred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassClassII.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassClassI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassSelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassPreferred.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sRateclassImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cRateclassImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LpoGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LpoGroupPanel.ResumeLayout(False)
        CType(Me.cLpoLifetime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoLifetime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLpoSinglePay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLpoPay65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLpoPay20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLpoPay10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoSinglePay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoPay65.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoPay20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoPay10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sLpoImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cLpoImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpouseBenefitsGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpouseBenefitsGroupPanel.ResumeLayout(False)
        CType(Me.cSpouseSecurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseSurvivorship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseSurvivorshipYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseSurvivorshipYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseWaiver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseSurvivorshipYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseShared.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseSecurity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseSurvivorship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseSurvivorshipYears10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseSurvivorshipYears8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseWaiver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseSurvivorshipYears7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseShared.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cSpouseBenefitsImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InflationGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InflationGroupPanel.ResumeLayout(False)
        CType(Me.sInflation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sInflationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cInflationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sMmbContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sMmbContainer.ResumeLayout(False)
        Me.sMmbContainer.PerformLayout()
        CType(Me.sMmbWarningPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sMmbWarningPanel.ResumeLayout(False)
        CType(Me.sMmbListbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMmb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMmbContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cMmbContainer.ResumeLayout(False)
        Me.cMmbContainer.PerformLayout()
        CType(Me.cMmbListbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cMmbWarningPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cMmbWarningPanel.ResumeLayout(False)
        CType(Me.HhcGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HhcGroupPanel.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.sHhcMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hhcMaxDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHhcMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tHhcMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashFirstHHCCombosPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CashFirstHHCCombosPanel.ResumeLayout(False)
        CType(Me.sHhcImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHhcImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sHhc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlfPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlfPanel.ResumeLayout(False)
        CType(Me.sAlfImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAlfImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAlf.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.sAlfMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alfMaxDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cAlfMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tAlfMaxImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpouseImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WarningImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientSpouseImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCashImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cCashImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElimGroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ElimGroupPanel.ResumeLayout(False)
        Me.ElimGroupPanel.PerformLayout()
        CType(Me.cElimDays0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays365.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays180.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays90.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cElimDays30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays365.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays180.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays90.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays60.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimDays30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sElimImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class

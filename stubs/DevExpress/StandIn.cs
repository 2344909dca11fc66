// DevExpress.Stand-in: a stand-in for the DevExpress WinForms suite, which no package registry serves.
// It is not the real library. It holds only the types and members that 001_ValleVik calls, written
// from the program's callers (its designer and form code), each control built on the nearest
// System.Windows.Forms control so that the screens open and work under Mono:
// - XtraEditors, Utils, LookAndFeel, Skins, UserSkins, XtraTab, XtraBars, XtraNavBar, XtraTabbedMdi,
//   XtraWizard, XtraLayout: editors that hold and edit their EditValue and raise their events, labels,
//   buttons, panels, tabs, nav bar, popups, MDI tabs, wizard; skins and look-and-feel keep their
//   settings and change nothing on screen.
// - XtraGrid, XtraVerticalGrid, XtraReports, XtraPrinting, XtraCharts, XtraGauges, Data: see the
//   headers of those files.
// Values a .resx does not give (Nothing, Color.Empty) mean "not set".

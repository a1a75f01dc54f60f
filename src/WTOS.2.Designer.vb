Partial Class WTOS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WTOS))
        resources.ApplyResources(Label360, "Label360")
        Label360.Name = "Label360"
        ToolTip1.SetToolTip(Label360, resources.GetString("Label360.ToolTip"))
        resources.ApplyResources(Label361, "Label361")
        Label361.Name = "Label361"
        ToolTip1.SetToolTip(Label361, resources.GetString("Label361.ToolTip"))
        resources.ApplyResources(Label362, "Label362")
        Label362.Name = "Label362"
        ToolTip1.SetToolTip(Label362, resources.GetString("Label362.ToolTip"))
        resources.ApplyResources(Label102, "Label102")
        Label102.Name = "Label102"
        ToolTip1.SetToolTip(Label102, resources.GetString("Label102.ToolTip"))
        resources.ApplyResources(Label82, "Label82")
        Label82.Name = "Label82"
        ToolTip1.SetToolTip(Label82, resources.GetString("Label82.ToolTip"))
        resources.ApplyResources(Label83, "Label83")
        Label83.Name = "Label83"
        ToolTip1.SetToolTip(Label83, resources.GetString("Label83.ToolTip"))
        resources.ApplyResources(Label84, "Label84")
        Label84.Name = "Label84"
        ToolTip1.SetToolTip(Label84, resources.GetString("Label84.ToolTip"))
        resources.ApplyResources(Label85, "Label85")
        Label85.Name = "Label85"
        ToolTip1.SetToolTip(Label85, resources.GetString("Label85.ToolTip"))
        resources.ApplyResources(Label86, "Label86")
        Label86.Name = "Label86"
        ToolTip1.SetToolTip(Label86, resources.GetString("Label86.ToolTip"))
        resources.ApplyResources(Label147, "Label147")
        Label147.Name = "Label147"
        ToolTip1.SetToolTip(Label147, resources.GetString("Label147.ToolTip"))
        resources.ApplyResources(Label131, "Label131")
        Label131.Name = "Label131"
        ToolTip1.SetToolTip(Label131, resources.GetString("Label131.ToolTip"))
        resources.ApplyResources(Label359, "Label359")
        Label359.Name = "Label359"
        ToolTip1.SetToolTip(Label359, resources.GetString("Label359.ToolTip"))
        resources.ApplyResources(Label81, "Label81")
        Label81.Name = "Label81"
        ToolTip1.SetToolTip(Label81, resources.GetString("Label81.ToolTip"))
        resources.ApplyResources(Label80, "Label80")
        Label80.Name = "Label80"
        ToolTip1.SetToolTip(Label80, resources.GetString("Label80.ToolTip"))
        resources.ApplyResources(Label79, "Label79")
        Label79.Name = "Label79"
        ToolTip1.SetToolTip(Label79, resources.GetString("Label79.ToolTip"))
        resources.ApplyResources(Label78, "Label78")
        Label78.Name = "Label78"
        ToolTip1.SetToolTip(Label78, resources.GetString("Label78.ToolTip"))
        resources.ApplyResources(Label77, "Label77")
        Label77.Name = "Label77"
        ToolTip1.SetToolTip(Label77, resources.GetString("Label77.ToolTip"))
        resources.ApplyResources(Label278, "Label278")
        Label278.Name = "Label278"
        ToolTip1.SetToolTip(Label278, resources.GetString("Label278.ToolTip"))
        resources.ApplyResources(Label277, "Label277")
        Label277.Name = "Label277"
        ToolTip1.SetToolTip(Label277, resources.GetString("Label277.ToolTip"))
        resources.ApplyResources(Label87, "Label87")
        Label87.Name = "Label87"
        ToolTip1.SetToolTip(Label87, resources.GetString("Label87.ToolTip"))
        resources.ApplyResources(Label92, "Label92")
        Label92.Name = "Label92"
        ToolTip1.SetToolTip(Label92, resources.GetString("Label92.ToolTip"))
        resources.ApplyResources(Label88, "Label88")
        Label88.Name = "Label88"
        ToolTip1.SetToolTip(Label88, resources.GetString("Label88.ToolTip"))
        resources.ApplyResources(Label89, "Label89")
        Label89.Name = "Label89"
        ToolTip1.SetToolTip(Label89, resources.GetString("Label89.ToolTip"))
        resources.ApplyResources(Label90, "Label90")
        Label90.Name = "Label90"
        ToolTip1.SetToolTip(Label90, resources.GetString("Label90.ToolTip"))
        resources.ApplyResources(Label91, "Label91")
        Label91.Name = "Label91"
        ToolTip1.SetToolTip(Label91, resources.GetString("Label91.ToolTip"))
        resources.ApplyResources(Label55, "Label55")
        Label55.Name = "Label55"
        ToolTip1.SetToolTip(Label55, resources.GetString("Label55.ToolTip"))
        resources.ApplyResources(Label54, "Label54")
        Label54.Name = "Label54"
        ToolTip1.SetToolTip(Label54, resources.GetString("Label54.ToolTip"))
        resources.ApplyResources(Label53, "Label53")
        Label53.Name = "Label53"
        ToolTip1.SetToolTip(Label53, resources.GetString("Label53.ToolTip"))
        resources.ApplyResources(Label158, "Label158")
        Label158.Name = "Label158"
        ToolTip1.SetToolTip(Label158, resources.GetString("Label158.ToolTip"))
        resources.ApplyResources(Label16, "Label16")
        Label16.Name = "Label16"
        ToolTip1.SetToolTip(Label16, resources.GetString("Label16.ToolTip"))
        resources.ApplyResources(Label136, "Label136")
        Label136.Name = "Label136"
        ToolTip1.SetToolTip(Label136, resources.GetString("Label136.ToolTip"))
        resources.ApplyResources(Label281, "Label281")
        Label281.Name = "Label281"
        ToolTip1.SetToolTip(Label281, resources.GetString("Label281.ToolTip"))
        resources.ApplyResources(Label280, "Label280")
        Label280.Name = "Label280"
        ToolTip1.SetToolTip(Label280, resources.GetString("Label280.ToolTip"))
        resources.ApplyResources(Label133, "Label133")
        Label133.Name = "Label133"
        ToolTip1.SetToolTip(Label133, resources.GetString("Label133.ToolTip"))
        resources.ApplyResources(Label132, "Label132")
        Label132.Name = "Label132"
        ToolTip1.SetToolTip(Label132, resources.GetString("Label132.ToolTip"))
        resources.ApplyResources(Label15, "Label15")
        Label15.Name = "Label15"
        ToolTip1.SetToolTip(Label15, resources.GetString("Label15.ToolTip"))
        resources.ApplyResources(Label12, "Label12")
        Label12.Name = "Label12"
        ToolTip1.SetToolTip(Label12, resources.GetString("Label12.ToolTip"))
        resources.ApplyResources(Label13, "Label13")
        Label13.Name = "Label13"
        ToolTip1.SetToolTip(Label13, resources.GetString("Label13.ToolTip"))
        resources.ApplyResources(Label10, "Label10")
        Label10.Name = "Label10"
        ToolTip1.SetToolTip(Label10, resources.GetString("Label10.ToolTip"))
        resources.ApplyResources(Label5, "Label5")
        Label5.Name = "Label5"
        ToolTip1.SetToolTip(Label5, resources.GetString("Label5.ToolTip"))
        resources.ApplyResources(Label198, "Label198")
        Label198.Name = "Label198"
        ToolTip1.SetToolTip(Label198, resources.GetString("Label198.ToolTip"))
        resources.ApplyResources(Label194, "Label194")
        Label194.Name = "Label194"
        ToolTip1.SetToolTip(Label194, resources.GetString("Label194.ToolTip"))
        resources.ApplyResources(Label9, "Label9")
        Label9.Name = "Label9"
        ToolTip1.SetToolTip(Label9, resources.GetString("Label9.ToolTip"))
        resources.ApplyResources(Label7, "Label7")
        Label7.Name = "Label7"
        ToolTip1.SetToolTip(Label7, resources.GetString("Label7.ToolTip"))
        resources.ApplyResources(Label8, "Label8")
        Label8.Name = "Label8"
        ToolTip1.SetToolTip(Label8, resources.GetString("Label8.ToolTip"))
        resources.ApplyResources(Label65, "Label65")
        Label65.Name = "Label65"
        ToolTip1.SetToolTip(Label65, resources.GetString("Label65.ToolTip"))
        resources.ApplyResources(Label66, "Label66")
        Label66.Name = "Label66"
        ToolTip1.SetToolTip(Label66, resources.GetString("Label66.ToolTip"))
        resources.ApplyResources(Label122, "Label122")
        Label122.Name = "Label122"
        ToolTip1.SetToolTip(Label122, resources.GetString("Label122.ToolTip"))
        resources.ApplyResources(Label67, "Label67")
        Label67.Name = "Label67"
        ToolTip1.SetToolTip(Label67, resources.GetString("Label67.ToolTip"))
        resources.ApplyResources(Label130, "Label130")
        Label130.Name = "Label130"
        ToolTip1.SetToolTip(Label130, resources.GetString("Label130.ToolTip"))
        resources.ApplyResources(Label151, "Label151")
        Label151.Name = "Label151"
        ToolTip1.SetToolTip(Label151, resources.GetString("Label151.ToolTip"))
        resources.ApplyResources(Label30, "Label30")
        Label30.Name = "Label30"
        ToolTip1.SetToolTip(Label30, resources.GetString("Label30.ToolTip"))
        resources.ApplyResources(Label29, "Label29")
        Label29.Name = "Label29"
        ToolTip1.SetToolTip(Label29, resources.GetString("Label29.ToolTip"))
        resources.ApplyResources(Label28, "Label28")
        Label28.Name = "Label28"
        ToolTip1.SetToolTip(Label28, resources.GetString("Label28.ToolTip"))
        resources.ApplyResources(Label27, "Label27")
        Label27.Name = "Label27"
        ToolTip1.SetToolTip(Label27, resources.GetString("Label27.ToolTip"))
        resources.ApplyResources(Label14, "Label14")
        Label14.Name = "Label14"
        ToolTip1.SetToolTip(Label14, resources.GetString("Label14.ToolTip"))
        resources.ApplyResources(Label11, "Label11")
        Label11.Name = "Label11"
        ToolTip1.SetToolTip(Label11, resources.GetString("Label11.ToolTip"))
        resources.ApplyResources(Label58, "Label58")
        Label58.Name = "Label58"
        ToolTip1.SetToolTip(Label58, resources.GetString("Label58.ToolTip"))
        resources.ApplyResources(Label60, "Label60")
        Label60.Name = "Label60"
        ToolTip1.SetToolTip(Label60, resources.GetString("Label60.ToolTip"))
        resources.ApplyResources(Label73, "Label73")
        Label73.Name = "Label73"
        ToolTip1.SetToolTip(Label73, resources.GetString("Label73.ToolTip"))
        resources.ApplyResources(Label62, "Label62")
        Label62.Name = "Label62"
        ToolTip1.SetToolTip(Label62, resources.GetString("Label62.ToolTip"))
        resources.ApplyResources(Label63, "Label63")
        Label63.Name = "Label63"
        ToolTip1.SetToolTip(Label63, resources.GetString("Label63.ToolTip"))
        resources.ApplyResources(Label64, "Label64")
        Label64.Name = "Label64"
        ToolTip1.SetToolTip(Label64, resources.GetString("Label64.ToolTip"))
        resources.ApplyResources(Label56, "Label56")
        Label56.Name = "Label56"
        ToolTip1.SetToolTip(Label56, resources.GetString("Label56.ToolTip"))
        resources.ApplyResources(Label57, "Label57")
        Label57.Name = "Label57"
        ToolTip1.SetToolTip(Label57, resources.GetString("Label57.ToolTip"))
        resources.ApplyResources(Label59, "Label59")
        Label59.Name = "Label59"
        ToolTip1.SetToolTip(Label59, resources.GetString("Label59.ToolTip"))
        resources.ApplyResources(Label150, "Label150")
        Label150.Name = "Label150"
        ToolTip1.SetToolTip(Label150, resources.GetString("Label150.ToolTip"))
        resources.ApplyResources(Label72, "Label72")
        Label72.Name = "Label72"
        ToolTip1.SetToolTip(Label72, resources.GetString("Label72.ToolTip"))
        resources.ApplyResources(Label71, "Label71")
        Label71.Name = "Label71"
        ToolTip1.SetToolTip(Label71, resources.GetString("Label71.ToolTip"))
        resources.ApplyResources(Label74, "Label74")
        Label74.Name = "Label74"
        ToolTip1.SetToolTip(Label74, resources.GetString("Label74.ToolTip"))
        resources.ApplyResources(Label75, "Label75")
        Label75.Name = "Label75"
        ToolTip1.SetToolTip(Label75, resources.GetString("Label75.ToolTip"))
        resources.ApplyResources(Label144, "Label144")
        Label144.Name = "Label144"
        ToolTip1.SetToolTip(Label144, resources.GetString("Label144.ToolTip"))
        resources.ApplyResources(Label145, "Label145")
        Label145.Name = "Label145"
        ToolTip1.SetToolTip(Label145, resources.GetString("Label145.ToolTip"))
        resources.ApplyResources(Label146, "Label146")
        Label146.Name = "Label146"
        ToolTip1.SetToolTip(Label146, resources.GetString("Label146.ToolTip"))
        resources.ApplyResources(Label68, "Label68")
        Label68.Name = "Label68"
        ToolTip1.SetToolTip(Label68, resources.GetString("Label68.ToolTip"))
        resources.ApplyResources(Label69, "Label69")
        Label69.Name = "Label69"
        ToolTip1.SetToolTip(Label69, resources.GetString("Label69.ToolTip"))
        resources.ApplyResources(Label70, "Label70")
        Label70.Name = "Label70"
        ToolTip1.SetToolTip(Label70, resources.GetString("Label70.ToolTip"))
        resources.ApplyResources(Label93, "Label93")
        Label93.Name = "Label93"
        ToolTip1.SetToolTip(Label93, resources.GetString("Label93.ToolTip"))
        resources.ApplyResources(Label94, "Label94")
        Label94.Name = "Label94"
        ToolTip1.SetToolTip(Label94, resources.GetString("Label94.ToolTip"))
        resources.ApplyResources(Label33, "Label33")
        Label33.Name = "Label33"
        ToolTip1.SetToolTip(Label33, resources.GetString("Label33.ToolTip"))
        resources.ApplyResources(Label76, "Label76")
        Label76.Name = "Label76"
        ToolTip1.SetToolTip(Label76, resources.GetString("Label76.ToolTip"))
        resources.ApplyResources(Label209, "Label209")
        Label209.Name = "Label209"
        ToolTip1.SetToolTip(Label209, resources.GetString("Label209.ToolTip"))
        resources.ApplyResources(Label109, "Label109")
        Label109.Name = "Label109"
        ToolTip1.SetToolTip(Label109, resources.GetString("Label109.ToolTip"))
        resources.ApplyResources(Label113, "Label113")
        Label113.Name = "Label113"
        ToolTip1.SetToolTip(Label113, resources.GetString("Label113.ToolTip"))
        resources.ApplyResources(Label114, "Label114")
        Label114.Name = "Label114"
        ToolTip1.SetToolTip(Label114, resources.GetString("Label114.ToolTip"))
        resources.ApplyResources(Label115, "Label115")
        Label115.Name = "Label115"
        ToolTip1.SetToolTip(Label115, resources.GetString("Label115.ToolTip"))
        resources.ApplyResources(Label118, "Label118")
        Label118.Name = "Label118"
        ToolTip1.SetToolTip(Label118, resources.GetString("Label118.ToolTip"))
        resources.ApplyResources(Label46, "Label46")
        Label46.Name = "Label46"
        ToolTip1.SetToolTip(Label46, resources.GetString("Label46.ToolTip"))
        resources.ApplyResources(Label38, "Label38")
        Label38.Name = "Label38"
        ToolTip1.SetToolTip(Label38, resources.GetString("Label38.ToolTip"))
        resources.ApplyResources(Label50, "Label50")
        Label50.Name = "Label50"
        ToolTip1.SetToolTip(Label50, resources.GetString("Label50.ToolTip"))
        resources.ApplyResources(Label137, "Label137")
        Label137.Name = "Label137"
        ToolTip1.SetToolTip(Label137, resources.GetString("Label137.ToolTip"))
        resources.ApplyResources(Label138, "Label138")
        Label138.Name = "Label138"
        ToolTip1.SetToolTip(Label138, resources.GetString("Label138.ToolTip"))
        resources.ApplyResources(Label39, "Label39")
        Label39.Name = "Label39"
        ToolTip1.SetToolTip(Label39, resources.GetString("Label39.ToolTip"))
        resources.ApplyResources(Label40, "Label40")
        Label40.Name = "Label40"
        ToolTip1.SetToolTip(Label40, resources.GetString("Label40.ToolTip"))
        resources.ApplyResources(Label44, "Label44")
        Label44.Name = "Label44"
        ToolTip1.SetToolTip(Label44, resources.GetString("Label44.ToolTip"))
        resources.ApplyResources(Label45, "Label45")
        Label45.Name = "Label45"
        ToolTip1.SetToolTip(Label45, resources.GetString("Label45.ToolTip"))
        resources.ApplyResources(Label47, "Label47")
        Label47.Name = "Label47"
        ToolTip1.SetToolTip(Label47, resources.GetString("Label47.ToolTip"))
        resources.ApplyResources(Label48, "Label48")
        Label48.Name = "Label48"
        ToolTip1.SetToolTip(Label48, resources.GetString("Label48.ToolTip"))
        resources.ApplyResources(Label51, "Label51")
        Label51.Name = "Label51"
        ToolTip1.SetToolTip(Label51, resources.GetString("Label51.ToolTip"))
        resources.ApplyResources(Label52, "Label52")
        Label52.Name = "Label52"
        ToolTip1.SetToolTip(Label52, resources.GetString("Label52.ToolTip"))
        resources.ApplyResources(Label117, "Label117")
        Label117.Name = "Label117"
        ToolTip1.SetToolTip(Label117, resources.GetString("Label117.ToolTip"))
        resources.ApplyResources(Label116, "Label116")
        Label116.Name = "Label116"
        ToolTip1.SetToolTip(Label116, resources.GetString("Label116.ToolTip"))
        resources.ApplyResources(Label103, "Label103")
        Label103.Name = "Label103"
        ToolTip1.SetToolTip(Label103, resources.GetString("Label103.ToolTip"))
        resources.ApplyResources(Label357, "Label357")
        Label357.Name = "Label357"
        ToolTip1.SetToolTip(Label357, resources.GetString("Label357.ToolTip"))
        resources.ApplyResources(Label358, "Label358")
        Label358.Name = "Label358"
        ToolTip1.SetToolTip(Label358, resources.GetString("Label358.ToolTip"))
        resources.ApplyResources(Label105, "Label105")
        Label105.Name = "Label105"
        ToolTip1.SetToolTip(Label105, resources.GetString("Label105.ToolTip"))
        resources.ApplyResources(Label134, "Label134")
        Label134.Name = "Label134"
        ToolTip1.SetToolTip(Label134, resources.GetString("Label134.ToolTip"))
        resources.ApplyResources(Label95, "Label95")
        Label95.Name = "Label95"
        ToolTip1.SetToolTip(Label95, resources.GetString("Label95.ToolTip"))
        resources.ApplyResources(Label96, "Label96")
        Label96.Name = "Label96"
        ToolTip1.SetToolTip(Label96, resources.GetString("Label96.ToolTip"))
        resources.ApplyResources(Label97, "Label97")
        Label97.Name = "Label97"
        ToolTip1.SetToolTip(Label97, resources.GetString("Label97.ToolTip"))
        resources.ApplyResources(Label98, "Label98")
        Label98.Name = "Label98"
        ToolTip1.SetToolTip(Label98, resources.GetString("Label98.ToolTip"))
        resources.ApplyResources(Label152, "Label152")
        Label152.Name = "Label152"
        ToolTip1.SetToolTip(Label152, resources.GetString("Label152.ToolTip"))
        resources.ApplyResources(Label99, "Label99")
        Label99.Name = "Label99"
        ToolTip1.SetToolTip(Label99, resources.GetString("Label99.ToolTip"))
        resources.ApplyResources(Label100, "Label100")
        Label100.Name = "Label100"
        ToolTip1.SetToolTip(Label100, resources.GetString("Label100.ToolTip"))
        resources.ApplyResources(Label101, "Label101")
        Label101.Name = "Label101"
        ToolTip1.SetToolTip(Label101, resources.GetString("Label101.ToolTip"))
        resources.ApplyResources(Label32, "Label32")
        Label32.Name = "Label32"
        ToolTip1.SetToolTip(Label32, resources.GetString("Label32.ToolTip"))
        resources.ApplyResources(Label49, "Label49")
        Label49.Name = "Label49"
        ToolTip1.SetToolTip(Label49, resources.GetString("Label49.ToolTip"))
        resources.ApplyResources(Label275, "Label275")
        Label275.Name = "Label275"
        ToolTip1.SetToolTip(Label275, resources.GetString("Label275.ToolTip"))
        resources.ApplyResources(Label1, "Label1")
        Label1.Name = "Label1"
        ToolTip1.SetToolTip(Label1, resources.GetString("Label1.ToolTip"))
        resources.ApplyResources(Label2, "Label2")
        Label2.Name = "Label2"
        ToolTip1.SetToolTip(Label2, resources.GetString("Label2.ToolTip"))
        resources.ApplyResources(Label3, "Label3")
        Label3.Name = "Label3"
        ToolTip1.SetToolTip(Label3, resources.GetString("Label3.ToolTip"))
        resources.ApplyResources(Label4, "Label4")
        Label4.Name = "Label4"
        ToolTip1.SetToolTip(Label4, resources.GetString("Label4.ToolTip"))
        resources.ApplyResources(Label41, "Label41")
        Label41.Name = "Label41"
        ToolTip1.SetToolTip(Label41, resources.GetString("Label41.ToolTip"))
        resources.ApplyResources(Label139, "Label139")
        Label139.Name = "Label139"
        ToolTip1.SetToolTip(Label139, resources.GetString("Label139.ToolTip"))
        resources.ApplyResources(Label140, "Label140")
        Label140.Name = "Label140"
        ToolTip1.SetToolTip(Label140, resources.GetString("Label140.ToolTip"))
        resources.ApplyResources(Label141, "Label141")
        Label141.Name = "Label141"
        ToolTip1.SetToolTip(Label141, resources.GetString("Label141.ToolTip"))
        resources.ApplyResources(Label142, "Label142")
        Label142.Name = "Label142"
        ToolTip1.SetToolTip(Label142, resources.GetString("Label142.ToolTip"))
        resources.ApplyResources(Label143, "Label143")
        Label143.Name = "Label143"
        ToolTip1.SetToolTip(Label143, resources.GetString("Label143.ToolTip"))
        resources.ApplyResources(Label162, "Label162")
        Label162.Name = "Label162"
        ToolTip1.SetToolTip(Label162, resources.GetString("Label162.ToolTip"))
        resources.ApplyResources(Label169, "Label169")
        Label169.Name = "Label169"
        ToolTip1.SetToolTip(Label169, resources.GetString("Label169.ToolTip"))
        resources.ApplyResources(Label168, "Label168")
        Label168.Name = "Label168"
        ToolTip1.SetToolTip(Label168, resources.GetString("Label168.ToolTip"))
        resources.ApplyResources(Label167, "Label167")
        Label167.Name = "Label167"
        ToolTip1.SetToolTip(Label167, resources.GetString("Label167.ToolTip"))
        resources.ApplyResources(Label166, "Label166")
        Label166.Name = "Label166"
        ToolTip1.SetToolTip(Label166, resources.GetString("Label166.ToolTip"))
        resources.ApplyResources(Label165, "Label165")
        Label165.Name = "Label165"
        ToolTip1.SetToolTip(Label165, resources.GetString("Label165.ToolTip"))
        resources.ApplyResources(Label170, "Label170")
        Label170.Name = "Label170"
        ToolTip1.SetToolTip(Label170, resources.GetString("Label170.ToolTip"))
        resources.ApplyResources(Label171, "Label171")
        Label171.Name = "Label171"
        ToolTip1.SetToolTip(Label171, resources.GetString("Label171.ToolTip"))
        resources.ApplyResources(Label172, "Label172")
        Label172.Name = "Label172"
        ToolTip1.SetToolTip(Label172, resources.GetString("Label172.ToolTip"))
        resources.ApplyResources(Label173, "Label173")
        Label173.Name = "Label173"
        ToolTip1.SetToolTip(Label173, resources.GetString("Label173.ToolTip"))
        resources.ApplyResources(Label174, "Label174")
        Label174.Name = "Label174"
        ToolTip1.SetToolTip(Label174, resources.GetString("Label174.ToolTip"))
        resources.ApplyResources(Label175, "Label175")
        Label175.Name = "Label175"
        ToolTip1.SetToolTip(Label175, resources.GetString("Label175.ToolTip"))
        resources.ApplyResources(Label176, "Label176")
        Label176.Name = "Label176"
        ToolTip1.SetToolTip(Label176, resources.GetString("Label176.ToolTip"))
        resources.ApplyResources(Label183, "Label183")
        Label183.Name = "Label183"
        ToolTip1.SetToolTip(Label183, resources.GetString("Label183.ToolTip"))
        resources.ApplyResources(Label179, "Label179")
        Label179.Name = "Label179"
        ToolTip1.SetToolTip(Label179, resources.GetString("Label179.ToolTip"))
        resources.ApplyResources(Label182, "Label182")
        Label182.Name = "Label182"
        ToolTip1.SetToolTip(Label182, resources.GetString("Label182.ToolTip"))
        resources.ApplyResources(Label181, "Label181")
        Label181.Name = "Label181"
        ToolTip1.SetToolTip(Label181, resources.GetString("Label181.ToolTip"))
        resources.ApplyResources(Label180, "Label180")
        Label180.Name = "Label180"
        ToolTip1.SetToolTip(Label180, resources.GetString("Label180.ToolTip"))
        resources.ApplyResources(DB_Refresh, "DB_Refresh")
        DB_Refresh.Name = "DB_Refresh"
        ToolTip1.SetToolTip(DB_Refresh, resources.GetString("DB_Refresh.ToolTip"))
        DB_Refresh.UseVisualStyleBackColor = True
        resources.ApplyResources(MySQL_DB_Create, "MySQL_DB_Create")
        MySQL_DB_Create.Name = "MySQL_DB_Create"
        ToolTip1.SetToolTip(MySQL_DB_Create, resources.GetString("MySQL_DB_Create.ToolTip"))
        MySQL_DB_Create.UseVisualStyleBackColor = True
        resources.ApplyResources(MySQL_Machine_Add, "MySQL_Machine_Add")
        MySQL_Machine_Add.Name = "MySQL_Machine_Add"
        ToolTip1.SetToolTip(MySQL_Machine_Add, resources.GetString("MySQL_Machine_Add.ToolTip"))
        MySQL_Machine_Add.UseVisualStyleBackColor = True
        resources.ApplyResources(MySQL_User_Add, "MySQL_User_Add")
        MySQL_User_Add.Name = "MySQL_User_Add"
        ToolTip1.SetToolTip(MySQL_User_Add, resources.GetString("MySQL_User_Add.ToolTip"))
        MySQL_User_Add.UseVisualStyleBackColor = True
        resources.ApplyResources(Label185, "Label185")
        Label185.Name = "Label185"
        ToolTip1.SetToolTip(Label185, resources.GetString("Label185.ToolTip"))
        resources.ApplyResources(Label184, "Label184")
        Label184.Name = "Label184"
        ToolTip1.SetToolTip(Label184, resources.GetString("Label184.ToolTip"))
        resources.ApplyResources(DB_edit_wnos, "DB_edit_wnos")
        DB_edit_wnos.Name = "DB_edit_wnos"
        ToolTip1.SetToolTip(DB_edit_wnos, resources.GetString("DB_edit_wnos.ToolTip"))
        DB_edit_wnos.UseVisualStyleBackColor = True
        resources.ApplyResources(DB_Show_ini, "DB_Show_ini")
        DB_Show_ini.Name = "DB_Show_ini"
        ToolTip1.SetToolTip(DB_Show_ini, resources.GetString("DB_Show_ini.ToolTip"))
        DB_Show_ini.UseVisualStyleBackColor = True
        resources.ApplyResources(DB_Delete, "DB_Delete")
        DB_Delete.Name = "DB_Delete"
        ToolTip1.SetToolTip(DB_Delete, resources.GetString("DB_Delete.ToolTip"))
        DB_Delete.UseVisualStyleBackColor = True
        resources.ApplyResources(Label178, "Label178")
        Label178.Name = "Label178"
        ToolTip1.SetToolTip(Label178, resources.GetString("Label178.ToolTip"))
        resources.ApplyResources(Label188, "Label188")
        Label188.Name = "Label188"
        ToolTip1.SetToolTip(Label188, resources.GetString("Label188.ToolTip"))
        resources.ApplyResources(Label190, "Label190")
        Label190.Name = "Label190"
        ToolTip1.SetToolTip(Label190, resources.GetString("Label190.ToolTip"))
        resources.ApplyResources(Label191, "Label191")
        Label191.Name = "Label191"
        ToolTip1.SetToolTip(Label191, resources.GetString("Label191.ToolTip"))
        resources.ApplyResources(Label192, "Label192")
        Label192.Name = "Label192"
        ToolTip1.SetToolTip(Label192, resources.GetString("Label192.ToolTip"))
        resources.ApplyResources(Label193, "Label193")
        Label193.Name = "Label193"
        ToolTip1.SetToolTip(Label193, resources.GetString("Label193.ToolTip"))
        resources.ApplyResources(Label210, "Label210")
        Label210.Name = "Label210"
        ToolTip1.SetToolTip(Label210, resources.GetString("Label210.ToolTip"))
        resources.ApplyResources(Label211, "Label211")
        Label211.Name = "Label211"
        ToolTip1.SetToolTip(Label211, resources.GetString("Label211.ToolTip"))
        resources.ApplyResources(Label212, "Label212")
        Label212.Name = "Label212"
        ToolTip1.SetToolTip(Label212, resources.GetString("Label212.ToolTip"))
        resources.ApplyResources(Label187, "Label187")
        Label187.Name = "Label187"
        ToolTip1.SetToolTip(Label187, resources.GetString("Label187.ToolTip"))
        resources.ApplyResources(Label213, "Label213")
        Label213.Name = "Label213"
        ToolTip1.SetToolTip(Label213, resources.GetString("Label213.ToolTip"))
        resources.ApplyResources(Label216, "Label216")
        Label216.Name = "Label216"
        ToolTip1.SetToolTip(Label216, resources.GetString("Label216.ToolTip"))
        resources.ApplyResources(Label217, "Label217")
        Label217.Name = "Label217"
        ToolTip1.SetToolTip(Label217, resources.GetString("Label217.ToolTip"))
        resources.ApplyResources(Label218, "Label218")
        Label218.Name = "Label218"
        ToolTip1.SetToolTip(Label218, resources.GetString("Label218.ToolTip"))
        resources.ApplyResources(Label221, "Label221")
        Label221.Name = "Label221"
        ToolTip1.SetToolTip(Label221, resources.GetString("Label221.ToolTip"))
        resources.ApplyResources(Label224, "Label224")
        Label224.Name = "Label224"
        ToolTip1.SetToolTip(Label224, resources.GetString("Label224.ToolTip"))
        resources.ApplyResources(Label225, "Label225")
        Label225.Name = "Label225"
        ToolTip1.SetToolTip(Label225, resources.GetString("Label225.ToolTip"))
        resources.ApplyResources(Label226, "Label226")
        Label226.Name = "Label226"
        ToolTip1.SetToolTip(Label226, resources.GetString("Label226.ToolTip"))
        resources.ApplyResources(Label227, "Label227")
        Label227.Name = "Label227"
        ToolTip1.SetToolTip(Label227, resources.GetString("Label227.ToolTip"))
        resources.ApplyResources(Label228, "Label228")
        Label228.Name = "Label228"
        ToolTip1.SetToolTip(Label228, resources.GetString("Label228.ToolTip"))
        resources.ApplyResources(Label229, "Label229")
        Label229.Name = "Label229"
        ToolTip1.SetToolTip(Label229, resources.GetString("Label229.ToolTip"))
        resources.ApplyResources(Label230, "Label230")
        Label230.Name = "Label230"
        ToolTip1.SetToolTip(Label230, resources.GetString("Label230.ToolTip"))
        resources.ApplyResources(Label231, "Label231")
        Label231.Name = "Label231"
        ToolTip1.SetToolTip(Label231, resources.GetString("Label231.ToolTip"))
        resources.ApplyResources(Label240, "Label240")
        Label240.Name = "Label240"
        ToolTip1.SetToolTip(Label240, resources.GetString("Label240.ToolTip"))
        resources.ApplyResources(Label241, "Label241")
        Label241.Name = "Label241"
        ToolTip1.SetToolTip(Label241, resources.GetString("Label241.ToolTip"))
        resources.ApplyResources(Label242, "Label242")
        Label242.Name = "Label242"
        ToolTip1.SetToolTip(Label242, resources.GetString("Label242.ToolTip"))
        resources.ApplyResources(Label243, "Label243")
        Label243.Name = "Label243"
        ToolTip1.SetToolTip(Label243, resources.GetString("Label243.ToolTip"))
        resources.ApplyResources(Label244, "Label244")
        Label244.Name = "Label244"
        ToolTip1.SetToolTip(Label244, resources.GetString("Label244.ToolTip"))
        resources.ApplyResources(Label248, "Label248")
        Label248.Name = "Label248"
        ToolTip1.SetToolTip(Label248, resources.GetString("Label248.ToolTip"))
        resources.ApplyResources(CheckBox91, "CheckBox91")
        CheckBox91.Name = "CheckBox91"
        ToolTip1.SetToolTip(CheckBox91, resources.GetString("CheckBox91.ToolTip"))
        CheckBox91.UseVisualStyleBackColor = True
        resources.ApplyResources(Label260, "Label260")
        Label260.Name = "Label260"
        ToolTip1.SetToolTip(Label260, resources.GetString("Label260.ToolTip"))
        resources.ApplyResources(Label43, "Label43")
        Label43.Name = "Label43"
        ToolTip1.SetToolTip(Label43, resources.GetString("Label43.ToolTip"))
        resources.ApplyResources(Label265, "Label265")
        Label265.Name = "Label265"
        ToolTip1.SetToolTip(Label265, resources.GetString("Label265.ToolTip"))
        resources.ApplyResources(Label266, "Label266")
        Label266.Name = "Label266"
        ToolTip1.SetToolTip(Label266, resources.GetString("Label266.ToolTip"))
        resources.ApplyResources(Label267, "Label267")
        Label267.Name = "Label267"
        ToolTip1.SetToolTip(Label267, resources.GetString("Label267.ToolTip"))
        resources.ApplyResources(Label284, "Label284")
        Label284.Name = "Label284"
        ToolTip1.SetToolTip(Label284, resources.GetString("Label284.ToolTip"))
        resources.ApplyResources(Label273, "Label273")
        Label273.Name = "Label273"
        ToolTip1.SetToolTip(Label273, resources.GetString("Label273.ToolTip"))
        resources.ApplyResources(Label272, "Label272")
        Label272.Name = "Label272"
        ToolTip1.SetToolTip(Label272, resources.GetString("Label272.ToolTip"))
        resources.ApplyResources(Label271, "Label271")
        Label271.Name = "Label271"
        ToolTip1.SetToolTip(Label271, resources.GetString("Label271.ToolTip"))
        resources.ApplyResources(Label270, "Label270")
        Label270.Name = "Label270"
        ToolTip1.SetToolTip(Label270, resources.GetString("Label270.ToolTip"))
        resources.ApplyResources(Label269, "Label269")
        Label269.Name = "Label269"
        ToolTip1.SetToolTip(Label269, resources.GetString("Label269.ToolTip"))
        resources.ApplyResources(Label268, "Label268")
        Label268.Name = "Label268"
        ToolTip1.SetToolTip(Label268, resources.GetString("Label268.ToolTip"))
        resources.ApplyResources(Label287, "Label287")
        Label287.Name = "Label287"
        ToolTip1.SetToolTip(Label287, resources.GetString("Label287.ToolTip"))
        resources.ApplyResources(Label286, "Label286")
        Label286.Name = "Label286"
        ToolTip1.SetToolTip(Label286, resources.GetString("Label286.ToolTip"))
        resources.ApplyResources(Label288, "Label288")
        Label288.Name = "Label288"
        ToolTip1.SetToolTip(Label288, resources.GetString("Label288.ToolTip"))
        resources.ApplyResources(Label289, "Label289")
        Label289.Name = "Label289"
        ToolTip1.SetToolTip(Label289, resources.GetString("Label289.ToolTip"))
        resources.ApplyResources(Label291, "Label291")
        Label291.Name = "Label291"
        ToolTip1.SetToolTip(Label291, resources.GetString("Label291.ToolTip"))
        resources.ApplyResources(Label292, "Label292")
        Label292.Name = "Label292"
        ToolTip1.SetToolTip(Label292, resources.GetString("Label292.ToolTip"))
        resources.ApplyResources(Label293, "Label293")
        Label293.Name = "Label293"
        ToolTip1.SetToolTip(Label293, resources.GetString("Label293.ToolTip"))
        resources.ApplyResources(Label294, "Label294")
        Label294.Name = "Label294"
        ToolTip1.SetToolTip(Label294, resources.GetString("Label294.ToolTip"))
        resources.ApplyResources(Label295, "Label295")
        Label295.Name = "Label295"
        ToolTip1.SetToolTip(Label295, resources.GetString("Label295.ToolTip"))
        resources.ApplyResources(Label296, "Label296")
        Label296.Name = "Label296"
        ToolTip1.SetToolTip(Label296, resources.GetString("Label296.ToolTip"))
        resources.ApplyResources(Label297, "Label297")
        Label297.Name = "Label297"
        ToolTip1.SetToolTip(Label297, resources.GetString("Label297.ToolTip"))
        resources.ApplyResources(Label298, "Label298")
        Label298.Name = "Label298"
        ToolTip1.SetToolTip(Label298, resources.GetString("Label298.ToolTip"))
        resources.ApplyResources(Label299, "Label299")
        Label299.Name = "Label299"
        ToolTip1.SetToolTip(Label299, resources.GetString("Label299.ToolTip"))
        resources.ApplyResources(Label300, "Label300")
        Label300.Name = "Label300"
        ToolTip1.SetToolTip(Label300, resources.GetString("Label300.ToolTip"))
        resources.ApplyResources(Label301, "Label301")
        Label301.Name = "Label301"
        ToolTip1.SetToolTip(Label301, resources.GetString("Label301.ToolTip"))
        resources.ApplyResources(Label302, "Label302")
        Label302.Name = "Label302"
        ToolTip1.SetToolTip(Label302, resources.GetString("Label302.ToolTip"))
        resources.ApplyResources(Label303, "Label303")
        Label303.Name = "Label303"
        ToolTip1.SetToolTip(Label303, resources.GetString("Label303.ToolTip"))
        resources.ApplyResources(Label304, "Label304")
        Label304.Name = "Label304"
        ToolTip1.SetToolTip(Label304, resources.GetString("Label304.ToolTip"))
        resources.ApplyResources(Label306, "Label306")
        Label306.Name = "Label306"
        ToolTip1.SetToolTip(Label306, resources.GetString("Label306.ToolTip"))
        resources.ApplyResources(Label308, "Label308")
        Label308.Name = "Label308"
        ToolTip1.SetToolTip(Label308, resources.GetString("Label308.ToolTip"))
        resources.ApplyResources(Label309, "Label309")
        Label309.Name = "Label309"
        ToolTip1.SetToolTip(Label309, resources.GetString("Label309.ToolTip"))
        resources.ApplyResources(Label305, "Label305")
        Label305.Name = "Label305"
        ToolTip1.SetToolTip(Label305, resources.GetString("Label305.ToolTip"))
        resources.ApplyResources(Label34, "Label34")
        Label34.Name = "Label34"
        ToolTip1.SetToolTip(Label34, resources.GetString("Label34.ToolTip"))
        resources.ApplyResources(Label311, "Label311")
        Label311.Name = "Label311"
        ToolTip1.SetToolTip(Label311, resources.GetString("Label311.ToolTip"))
        resources.ApplyResources(Label312, "Label312")
        Label312.Name = "Label312"
        ToolTip1.SetToolTip(Label312, resources.GetString("Label312.ToolTip"))
        resources.ApplyResources(Label317, "Label317")
        Label317.Name = "Label317"
        ToolTip1.SetToolTip(Label317, resources.GetString("Label317.ToolTip"))
        resources.ApplyResources(Label320, "Label320")
        Label320.Name = "Label320"
        ToolTip1.SetToolTip(Label320, resources.GetString("Label320.ToolTip"))
        resources.ApplyResources(Label321, "Label321")
        Label321.Name = "Label321"
        ToolTip1.SetToolTip(Label321, resources.GetString("Label321.ToolTip"))
        resources.ApplyResources(Label322, "Label322")
        Label322.Name = "Label322"
        ToolTip1.SetToolTip(Label322, resources.GetString("Label322.ToolTip"))
        resources.ApplyResources(CheckBox130, "CheckBox130")
        CheckBox130.Name = "CheckBox130"
        ToolTip1.SetToolTip(CheckBox130, resources.GetString("CheckBox130.ToolTip"))
        CheckBox130.UseVisualStyleBackColor = True
        resources.ApplyResources(Label329, "Label329")
        Label329.Name = "Label329"
        ToolTip1.SetToolTip(Label329, resources.GetString("Label329.ToolTip"))
        resources.ApplyResources(Label36, "Label36")
        Label36.Name = "Label36"
        ToolTip1.SetToolTip(Label36, resources.GetString("Label36.ToolTip"))
        resources.ApplyResources(Label37, "Label37")
        Label37.Name = "Label37"
        ToolTip1.SetToolTip(Label37, resources.GetString("Label37.ToolTip"))
        resources.ApplyResources(Label123, "Label123")
        Label123.Name = "Label123"
        ToolTip1.SetToolTip(Label123, resources.GetString("Label123.ToolTip"))
        resources.ApplyResources(Label124, "Label124")
        Label124.Name = "Label124"
        ToolTip1.SetToolTip(Label124, resources.GetString("Label124.ToolTip"))
        resources.ApplyResources(Label125, "Label125")
        Label125.Name = "Label125"
        ToolTip1.SetToolTip(Label125, resources.GetString("Label125.ToolTip"))
        resources.ApplyResources(Label126, "Label126")
        Label126.Name = "Label126"
        ToolTip1.SetToolTip(Label126, resources.GetString("Label126.ToolTip"))
        resources.ApplyResources(Label127, "Label127")
        Label127.Name = "Label127"
        ToolTip1.SetToolTip(Label127, resources.GetString("Label127.ToolTip"))
        resources.ApplyResources(Label128, "Label128")
        Label128.Name = "Label128"
        ToolTip1.SetToolTip(Label128, resources.GetString("Label128.ToolTip"))
        resources.ApplyResources(Label129, "Label129")
        Label129.Name = "Label129"
        ToolTip1.SetToolTip(Label129, resources.GetString("Label129.ToolTip"))
        resources.ApplyResources(Label6, "Label6")
        Label6.Name = "Label6"
        ToolTip1.SetToolTip(Label6, resources.GetString("Label6.ToolTip"))
        resources.ApplyResources(Label222, "Label222")
        Label222.Name = "Label222"
        ToolTip1.SetToolTip(Label222, resources.GetString("Label222.ToolTip"))
        resources.ApplyResources(Label17, "Label17")
        Label17.Name = "Label17"
        ToolTip1.SetToolTip(Label17, resources.GetString("Label17.ToolTip"))
        resources.ApplyResources(Label61, "Label61")
        Label61.Name = "Label61"
        ToolTip1.SetToolTip(Label61, resources.GetString("Label61.ToolTip"))
        resources.ApplyResources(Label223, "Label223")
        Label223.Name = "Label223"
        ToolTip1.SetToolTip(Label223, resources.GetString("Label223.ToolTip"))
        resources.ApplyResources(Label135, "Label135")
        Label135.Name = "Label135"
        ToolTip1.SetToolTip(Label135, resources.GetString("Label135.ToolTip"))
        resources.ApplyResources(Label164, "Label164")
        Label164.Name = "Label164"
        ToolTip1.SetToolTip(Label164, resources.GetString("Label164.ToolTip"))
        resources.ApplyResources(Label324, "Label324")
        Label324.Name = "Label324"
        ToolTip1.SetToolTip(Label324, resources.GetString("Label324.ToolTip"))
        resources.ApplyResources(Label325, "Label325")
        Label325.Name = "Label325"
        ToolTip1.SetToolTip(Label325, resources.GetString("Label325.ToolTip"))
        resources.ApplyResources(Label340, "Label340")
        Label340.Name = "Label340"
        ToolTip1.SetToolTip(Label340, resources.GetString("Label340.ToolTip"))
        resources.ApplyResources(Label339, "Label339")
        Label339.Name = "Label339"
        ToolTip1.SetToolTip(Label339, resources.GetString("Label339.ToolTip"))
        resources.ApplyResources(Label343, "Label343")
        Label343.Name = "Label343"
        ToolTip1.SetToolTip(Label343, resources.GetString("Label343.ToolTip"))
        resources.ApplyResources(Label344, "Label344")
        Label344.Name = "Label344"
        ToolTip1.SetToolTip(Label344, resources.GetString("Label344.ToolTip"))
        resources.ApplyResources(Label345, "Label345")
        Label345.Name = "Label345"
        ToolTip1.SetToolTip(Label345, resources.GetString("Label345.ToolTip"))
        resources.ApplyResources(Label348, "Label348")
        Label348.Name = "Label348"
        ToolTip1.SetToolTip(Label348, resources.GetString("Label348.ToolTip"))
        resources.ApplyResources(Label349, "Label349")
        Label349.Name = "Label349"
        ToolTip1.SetToolTip(Label349, resources.GetString("Label349.ToolTip"))
        resources.ApplyResources(Label350, "Label350")
        Label350.Name = "Label350"
        ToolTip1.SetToolTip(Label350, resources.GetString("Label350.ToolTip"))
        resources.ApplyResources(Label351, "Label351")
        Label351.Name = "Label351"
        ToolTip1.SetToolTip(Label351, resources.GetString("Label351.ToolTip"))
        resources.ApplyResources(Label342, "Label342")
        Label342.Name = "Label342"
        ToolTip1.SetToolTip(Label342, resources.GetString("Label342.ToolTip"))
        resources.ApplyResources(Label341, "Label341")
        Label341.Name = "Label341"
        ToolTip1.SetToolTip(Label341, resources.GetString("Label341.ToolTip"))
        resources.ApplyResources(Label214, "Label214")
        Label214.Name = "Label214"
        ToolTip1.SetToolTip(Label214, resources.GetString("Label214.ToolTip"))
        resources.ApplyResources(Label215, "Label215")
        Label215.Name = "Label215"
        ToolTip1.SetToolTip(Label215, resources.GetString("Label215.ToolTip"))
        resources.ApplyResources(Label239, "Label239")
        Label239.Name = "Label239"
        ToolTip1.SetToolTip(Label239, resources.GetString("Label239.ToolTip"))
        resources.ApplyResources(Label323, "Label323")
        Label323.Name = "Label323"
        ToolTip1.SetToolTip(Label323, resources.GetString("Label323.ToolTip"))
        resources.ApplyResources(Label307, "Label307")
        Label307.Name = "Label307"
        ToolTip1.SetToolTip(Label307, resources.GetString("Label307.ToolTip"))
        resources.ApplyResources(Label219, "Label219")
        Label219.Name = "Label219"
        ToolTip1.SetToolTip(Label219, resources.GetString("Label219.ToolTip"))
        resources.ApplyResources(Label163, "Label163")
        Label163.Name = "Label163"
        ToolTip1.SetToolTip(Label163, resources.GetString("Label163.ToolTip"))
        resources.ApplyResources(Label353, "Label353")
        Label353.Name = "Label353"
        ToolTip1.SetToolTip(Label353, resources.GetString("Label353.ToolTip"))
        resources.ApplyResources(Label354, "Label354")
        Label354.Name = "Label354"
        ToolTip1.SetToolTip(Label354, resources.GetString("Label354.ToolTip"))
        resources.ApplyResources(Label355, "Label355")
        Label355.Name = "Label355"
        ToolTip1.SetToolTip(Label355, resources.GetString("Label355.ToolTip"))
        resources.ApplyResources(Label356, "Label356")
        Label356.Name = "Label356"
        ToolTip1.SetToolTip(Label356, resources.GetString("Label356.ToolTip"))
        resources.ApplyResources(Label363, "Label363")
        Label363.Name = "Label363"
        ToolTip1.SetToolTip(Label363, resources.GetString("Label363.ToolTip"))
        resources.ApplyResources(Label259, "Label259")
        Label259.Name = "Label259"
        ToolTip1.SetToolTip(Label259, resources.GetString("Label259.ToolTip"))
        resources.ApplyResources(Label364, "Label364")
        Label364.Name = "Label364"
        ToolTip1.SetToolTip(Label364, resources.GetString("Label364.ToolTip"))
        resources.ApplyResources(Label365, "Label365")
        Label365.Name = "Label365"
        ToolTip1.SetToolTip(Label365, resources.GetString("Label365.ToolTip"))
        resources.ApplyResources(Label366, "Label366")
        Label366.Name = "Label366"
        ToolTip1.SetToolTip(Label366, resources.GetString("Label366.ToolTip"))
        resources.ApplyResources(Label367, "Label367")
        Label367.Name = "Label367"
        ToolTip1.SetToolTip(Label367, resources.GetString("Label367.ToolTip"))
        resources.ApplyResources(Label330, "Label330")
        Label330.Name = "Label330"
        ToolTip1.SetToolTip(Label330, resources.GetString("Label330.ToolTip"))
        resources.ApplyResources(Label338, "Label338")
        Label338.Name = "Label338"
        ToolTip1.SetToolTip(Label338, resources.GetString("Label338.ToolTip"))
        resources.ApplyResources(Label337, "Label337")
        Label337.Name = "Label337"
        ToolTip1.SetToolTip(Label337, resources.GetString("Label337.ToolTip"))
        resources.ApplyResources(Label328, "Label328")
        Label328.Name = "Label328"
        ToolTip1.SetToolTip(Label328, resources.GetString("Label328.ToolTip"))
        resources.ApplyResources(Label327, "Label327")
        Label327.Name = "Label327"
        ToolTip1.SetToolTip(Label327, resources.GetString("Label327.ToolTip"))
        resources.ApplyResources(Label331, "Label331")
        Label331.Name = "Label331"
        ToolTip1.SetToolTip(Label331, resources.GetString("Label331.ToolTip"))
        resources.ApplyResources(Label332, "Label332")
        Label332.Name = "Label332"
        ToolTip1.SetToolTip(Label332, resources.GetString("Label332.ToolTip"))
        resources.ApplyResources(Label333, "Label333")
        Label333.Name = "Label333"
        ToolTip1.SetToolTip(Label333, resources.GetString("Label333.ToolTip"))
        resources.ApplyResources(Label334, "Label334")
        Label334.Name = "Label334"
        ToolTip1.SetToolTip(Label334, resources.GetString("Label334.ToolTip"))
        resources.ApplyResources(Label335, "Label335")
        Label335.Name = "Label335"
        ToolTip1.SetToolTip(Label335, resources.GetString("Label335.ToolTip"))
        resources.ApplyResources(Label336, "Label336")
        Label336.Name = "Label336"
        ToolTip1.SetToolTip(Label336, resources.GetString("Label336.ToolTip"))
        resources.ApplyResources(Label369, "Label369")
        Label369.Name = "Label369"
        ToolTip1.SetToolTip(Label369, resources.GetString("Label369.ToolTip"))
        resources.ApplyResources(Label373, "Label373")
        Label373.Name = "Label373"
        ToolTip1.SetToolTip(Label373, resources.GetString("Label373.ToolTip"))
        resources.ApplyResources(Label374, "Label374")
        Label374.Name = "Label374"
        ToolTip1.SetToolTip(Label374, resources.GetString("Label374.ToolTip"))
        resources.ApplyResources(Label375, "Label375")
        Label375.Name = "Label375"
        ToolTip1.SetToolTip(Label375, resources.GetString("Label375.ToolTip"))
        resources.ApplyResources(Label376, "Label376")
        Label376.Name = "Label376"
        ToolTip1.SetToolTip(Label376, resources.GetString("Label376.ToolTip"))
        resources.ApplyResources(Label377, "Label377")
        Label377.Name = "Label377"
        ToolTip1.SetToolTip(Label377, resources.GetString("Label377.ToolTip"))
        resources.ApplyResources(Label378, "Label378")
        Label378.Name = "Label378"
        ToolTip1.SetToolTip(Label378, resources.GetString("Label378.ToolTip"))
        resources.ApplyResources(Label372, "Label372")
        Label372.Name = "Label372"
        ToolTip1.SetToolTip(Label372, resources.GetString("Label372.ToolTip"))
        resources.ApplyResources(Label371, "Label371")
        Label371.Name = "Label371"
        ToolTip1.SetToolTip(Label371, resources.GetString("Label371.ToolTip"))
        resources.ApplyResources(Label370, "Label370")
        Label370.Name = "Label370"
        ToolTip1.SetToolTip(Label370, resources.GetString("Label370.ToolTip"))
        resources.ApplyResources(Label380, "Label380")
        Label380.Name = "Label380"
        ToolTip1.SetToolTip(Label380, resources.GetString("Label380.ToolTip"))
        resources.ApplyResources(Label379, "Label379")
        Label379.Name = "Label379"
        ToolTip1.SetToolTip(Label379, resources.GetString("Label379.ToolTip"))
        resources.ApplyResources(Label352, "Label352")
        Label352.Name = "Label352"
        ToolTip1.SetToolTip(Label352, resources.GetString("Label352.ToolTip"))
        resources.ApplyResources(Label382, "Label382")
        Label382.Name = "Label382"
        ToolTip1.SetToolTip(Label382, resources.GetString("Label382.ToolTip"))
        resources.ApplyResources(Label381, "Label381")
        Label381.Name = "Label381"
        ToolTip1.SetToolTip(Label381, resources.GetString("Label381.ToolTip"))
        resources.ApplyResources(Label383, "Label383")
        Label383.Name = "Label383"
        ToolTip1.SetToolTip(Label383, resources.GetString("Label383.ToolTip"))
        resources.ApplyResources(Label384, "Label384")
        Label384.Name = "Label384"
        ToolTip1.SetToolTip(Label384, resources.GetString("Label384.ToolTip"))
        resources.ApplyResources(Label385, "Label385")
        Label385.Name = "Label385"
        ToolTip1.SetToolTip(Label385, resources.GetString("Label385.ToolTip"))
        resources.ApplyResources(Label386, "Label386")
        Label386.Name = "Label386"
        ToolTip1.SetToolTip(Label386, resources.GetString("Label386.ToolTip"))
        resources.ApplyResources(NumericUpDown3, "NumericUpDown3")
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.MenuStrip1.AllowDrop = True
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.GenerateToolStripMenuItem, Me.BackToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.GenerateToolStripMenuItem.Name = "GenerateToolStripMenuItem"
        resources.ApplyResources(Me.GenerateToolStripMenuItem, "GenerateToolStripMenuItem")
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        resources.ApplyResources(Me.BackToolStripMenuItem, "BackToolStripMenuItem")
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayLoadedFileToolStripMenuItem, Me.DisplayConfiguredFileToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        resources.ApplyResources(Me.ViewToolStripMenuItem, "ViewToolStripMenuItem")
        Me.DisplayLoadedFileToolStripMenuItem.Name = "DisplayLoadedFileToolStripMenuItem"
        resources.ApplyResources(Me.DisplayLoadedFileToolStripMenuItem, "DisplayLoadedFileToolStripMenuItem")
    End Sub

End Class

Partial Class frmMon
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        CType(Me.IOPLED46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED201, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED254, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED255, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED256, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED258, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED259, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED261, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED262, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED268, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED269, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED270, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED271, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED272, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED273, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED275, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED277, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED278, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED281, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED282, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED283, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED284, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED285, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED286, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED287, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED288, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED289, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED290, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED291, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED292, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED293, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED294, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED295, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED296, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED297, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED298, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED299, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED300, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED301, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED302, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED303, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED304, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED305, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED306, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED307, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED308, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED309, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED310, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED311, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED312, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED313, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED314, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED315, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED317, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED318, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED319, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED321, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED322, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED323, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED325, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED326, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED327, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED329, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED330, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED331, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED333, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED334, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED335, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED337, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED338, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED339, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED341, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED342, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED343, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED345, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED346, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED347, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED349, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED350, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED351, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED367, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED368, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED370, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED371, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED372, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED374, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED375, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED376, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED378, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED379, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED386, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED389, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED390, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED391, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED394, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED395, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED396, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED397, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED398, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED399, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED401, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED403, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED404, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED405, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED409, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED410, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED412, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED413, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED414, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED418, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED420, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED421, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED422, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED423, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED424, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED425, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED429, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED430, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED431, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED432, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED433, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED434, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED435, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED436, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED437, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED438, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED439, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED440, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED441, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED442, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED443, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED444, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED445, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED449, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED450, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED451, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED452, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED453, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED454, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED455, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED456, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED457, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED458, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED460, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED461, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED462, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED463, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED468, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED469, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED470, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED472, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED473, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED474, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED475, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED476, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED477, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED478, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED479, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED480, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOPLED511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PiUaTRX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Com1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me._UnSTOfChk_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_9, CType(9, Short))
        Me._UnSTOfChk_9.Location = New System.Drawing.Point(5, 569)
        Me._UnSTOfChk_9.Name = "_UnSTOfChk_9"
        Me._UnSTOfChk_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_9.Size = New System.Drawing.Size(93, 19)
        Me._UnSTOfChk_9.TabIndex = 331
        Me._UnSTOfChk_9.TabStop = False
        Me._UnSTOfChk_9.Text = "多重通信RUN"
        Me._UnSTOfChk_9.UseVisualStyleBackColor = False
        Me._UnSTOfChk_9.Visible = False
        Me._UnSTOfChk_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_8, CType(8, Short))
        Me._UnSTOfChk_8.Location = New System.Drawing.Point(5, 569)
        Me._UnSTOfChk_8.Name = "_UnSTOfChk_8"
        Me._UnSTOfChk_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_8.Size = New System.Drawing.Size(93, 16)
        Me._UnSTOfChk_8.TabIndex = 330
        Me._UnSTOfChk_8.TabStop = False
        Me._UnSTOfChk_8.Text = "多重通信運転"
        Me._UnSTOfChk_8.UseVisualStyleBackColor = False
        Me._UnSTOfChk_8.Visible = False
        Me.FileOpnBtn.BackColor = System.Drawing.Color.Silver
        Me.FileOpnBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileOpnBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileOpnBtn.Location = New System.Drawing.Point(560, 592)
        Me.FileOpnBtn.Name = "FileOpnBtn"
        Me.FileOpnBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileOpnBtn.Size = New System.Drawing.Size(84, 32)
        Me.FileOpnBtn.TabIndex = 12
        Me.FileOpnBtn.Text = "ﾌｧｲﾙ指定"
        Me.FileOpnBtn.UseVisualStyleBackColor = False
        Me.CommonDialog1Open.CheckFileExists = False
        Me.CommonDialog1Open.FileName = "CSVファイル"
        Me.CommonDialog1Open.Filter = "CSVファイル|*.csv"
        Me.CommonDialog1Open.FilterIndex = 2
        Me.CommonDialog1Open.Title = "ファイル指定"
        Me._UnSTOfChk_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_2, CType(2, Short))
        Me._UnSTOfChk_2.Location = New System.Drawing.Point(4, 554)
        Me._UnSTOfChk_2.Name = "_UnSTOfChk_2"
        Me._UnSTOfChk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_2.Size = New System.Drawing.Size(93, 12)
        Me._UnSTOfChk_2.TabIndex = 314
        Me._UnSTOfChk_2.TabStop = False
        Me._UnSTOfChk_2.Text = "多重以外の異常"
        Me._UnSTOfChk_2.UseVisualStyleBackColor = False
        Me._UnSTOfChk_2.Visible = False
        Me._UnSTOfChk_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_7, CType(7, Short))
        Me._UnSTOfChk_7.Location = New System.Drawing.Point(5, 553)
        Me._UnSTOfChk_7.Name = "_UnSTOfChk_7"
        Me._UnSTOfChk_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_7.Size = New System.Drawing.Size(96, 15)
        Me._UnSTOfChk_7.TabIndex = 320
        Me._UnSTOfChk_7.TabStop = False
        Me._UnSTOfChk_7.Text = "マスタ機能ON"
        Me._UnSTOfChk_7.UseVisualStyleBackColor = False
        Me._UnSTOfChk_7.Visible = False
        Me._UnSTOfChk_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_1, CType(1, Short))
        Me._UnSTOfChk_1.Location = New System.Drawing.Point(5, 537)
        Me._UnSTOfChk_1.Name = "_UnSTOfChk_1"
        Me._UnSTOfChk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_1.Size = New System.Drawing.Size(124, 17)
        Me._UnSTOfChk_1.TabIndex = 313
        Me._UnSTOfChk_1.TabStop = False
        Me._UnSTOfChk_1.Text = "イニシャルレディ"
        Me._UnSTOfChk_1.UseVisualStyleBackColor = False
        Me._UnSTOfChk_1.Visible = False
        Me._UnSTOfChk_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._UnSTOfChk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_0, CType(0, Short))
        Me._UnSTOfChk_0.Location = New System.Drawing.Point(5, 521)
        Me._UnSTOfChk_0.Name = "_UnSTOfChk_0"
        Me._UnSTOfChk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_0.Size = New System.Drawing.Size(117, 17)
        Me._UnSTOfChk_0.TabIndex = 312
        Me._UnSTOfChk_0.TabStop = False
        Me._UnSTOfChk_0.Text = "ボードレディ"
        Me._UnSTOfChk_0.UseVisualStyleBackColor = False
        Me._UnSTOfChk_0.Visible = False
        Me.UnitSTTx.AcceptsReturn = True
        Me.UnitSTTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.UnitSTTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitSTTx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitSTTx.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UnitSTTx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitSTTx.Location = New System.Drawing.Point(3, 519)
        Me.UnitSTTx.Margin = New System.Windows.Forms.Padding(10)
        Me.UnitSTTx.MaxLength = 0
        Me.UnitSTTx.Multiline = True
        Me.UnitSTTx.Name = "UnitSTTx"
        Me.UnitSTTx.ReadOnly = True
        Me.UnitSTTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitSTTx.Size = New System.Drawing.Size(128, 103)
        Me.UnitSTTx.TabIndex = 246
        Me.UnitSTTx.Visible = False
        Me.TolFlcansBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TolFlcansBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolFlcansBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TolFlcansBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TolFlcansBtn.Location = New System.Drawing.Point(4, 606)
        Me.TolFlcansBtn.Name = "TolFlcansBtn"
        Me.TolFlcansBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolFlcansBtn.Size = New System.Drawing.Size(126, 32)
        Me.TolFlcansBtn.TabIndex = 322
        Me.TolFlcansBtn.TabStop = False
        Me.TolFlcansBtn.Text = "ﾕﾆｯﾄ設定,ﾌｧｲﾙ書込ｷｬﾝｾﾙ"
        Me.TolFlcansBtn.UseVisualStyleBackColor = False
        Me.TolFlcansBtn.Visible = False
        Me._UnSTOfChk_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UnSTOfChk_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_6, CType(6, Short))
        Me._UnSTOfChk_6.Location = New System.Drawing.Point(3, 587)
        Me._UnSTOfChk_6.Name = "_UnSTOfChk_6"
        Me._UnSTOfChk_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_6.Size = New System.Drawing.Size(96, 16)
        Me._UnSTOfChk_6.TabIndex = 318
        Me._UnSTOfChk_6.Text = "多重伝送異常"
        Me._UnSTOfChk_6.UseVisualStyleBackColor = False
        Me._UnSTOfChk_6.Visible = False
        Me._UnSTOfChk_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UnSTOfChk_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_5, CType(5, Short))
        Me._UnSTOfChk_5.Location = New System.Drawing.Point(4, 568)
        Me._UnSTOfChk_5.Name = "_UnSTOfChk_5"
        Me._UnSTOfChk_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_5.Size = New System.Drawing.Size(119, 17)
        Me._UnSTOfChk_5.TabIndex = 317
        Me._UnSTOfChk_5.Text = "子局異常（代表）"
        Me._UnSTOfChk_5.UseVisualStyleBackColor = False
        Me._UnSTOfChk_5.Visible = False
        Me._UnSTOfChk_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._UnSTOfChk_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_4, CType(4, Short))
        Me._UnSTOfChk_4.Location = New System.Drawing.Point(4, 544)
        Me._UnSTOfChk_4.Name = "_UnSTOfChk_4"
        Me._UnSTOfChk_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_4.Size = New System.Drawing.Size(116, 19)
        Me._UnSTOfChk_4.TabIndex = 316
        Me._UnSTOfChk_4.Text = "ﾏｽﾀｰｺﾝﾄﾛｰﾗ異常"
        Me._UnSTOfChk_4.UseVisualStyleBackColor = False
        Me._UnSTOfChk_4.Visible = False
        Me._UnSTOfChk_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UnSTOfChk_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._UnSTOfChk_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._UnSTOfChk_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UnSTOfChk.SetIndex(Me._UnSTOfChk_3, CType(3, Short))
        Me._UnSTOfChk_3.Location = New System.Drawing.Point(4, 527)
        Me._UnSTOfChk_3.Name = "_UnSTOfChk_3"
        Me._UnSTOfChk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._UnSTOfChk_3.Size = New System.Drawing.Size(88, 27)
        Me._UnSTOfChk_3.TabIndex = 315
        Me._UnSTOfChk_3.Text = "多重電源異常"
        Me._UnSTOfChk_3.UseVisualStyleBackColor = False
        Me._UnSTOfChk_3.Visible = False
        Me.TolPalRdBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TolPalRdBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolPalRdBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TolPalRdBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TolPalRdBtn.Location = New System.Drawing.Point(139, 572)
        Me.TolPalRdBtn.Name = "TolPalRdBtn"
        Me.TolPalRdBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolPalRdBtn.Size = New System.Drawing.Size(84, 32)
        Me.TolPalRdBtn.TabIndex = 13
        Me.TolPalRdBtn.Text = "ﾕﾆｯﾄ設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "読出"
        Me.TolPalRdBtn.UseVisualStyleBackColor = False
        Me.TolConeBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TolConeBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.TolConeBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TolConeBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TolConeBtn.Location = New System.Drawing.Point(753, 552)
        Me.TolConeBtn.Name = "TolConeBtn"
        Me.TolConeBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TolConeBtn.Size = New System.Drawing.Size(84, 32)
        Me.TolConeBtn.TabIndex = 240
        Me.TolConeBtn.Text = "接続する"
        Me.TolConeBtn.UseVisualStyleBackColor = False
        Me.FileWBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FileWBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileWBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileWBtn.Location = New System.Drawing.Point(646, 609)
        Me.FileWBtn.Name = "FileWBtn"
        Me.FileWBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileWBtn.Size = New System.Drawing.Size(84, 32)
        Me.FileWBtn.TabIndex = 10
        Me.FileWBtn.Text = "ﾌｧｲﾙ書込"
        Me.FileWBtn.UseVisualStyleBackColor = False
        Me.FileText.AcceptsReturn = True
        Me.FileText.AllowDrop = True
        Me.FileText.BackColor = System.Drawing.SystemColors.Window
        Me.FileText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FileText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FileText.Location = New System.Drawing.Point(242, 593)
        Me.FileText.MaxLength = 0
        Me.FileText.Multiline = True
        Me.FileText.Name = "FileText"
        Me.FileText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FileText.Size = New System.Drawing.Size(294, 35)
        Me.FileText.TabIndex = 228
        Me.FileText.TabStop = False
        Me.FileRBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FileRBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.FileRBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FileRBtn.Location = New System.Drawing.Point(647, 572)
        Me.FileRBtn.Name = "FileRBtn"
        Me.FileRBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileRBtn.Size = New System.Drawing.Size(84, 32)
        Me.FileRBtn.TabIndex = 11
        Me.FileRBtn.Text = "ﾌｧｲﾙ読出"
        Me.FileRBtn.UseVisualStyleBackColor = False
        Me.EmDspBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EmDspBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.EmDspBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.EmDspBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EmDspBtn.Location = New System.Drawing.Point(647, 7)
        Me.EmDspBtn.Name = "EmDspBtn"
        Me.EmDspBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmDspBtn.Size = New System.Drawing.Size(84, 32)
        Me.EmDspBtn.TabIndex = 3
        Me.EmDspBtn.Text = "異常来歴" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.EmDspBtn.UseVisualStyleBackColor = False
        Me.cmdToolPref.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdToolPref.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdToolPref.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdToolPref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdToolPref.Location = New System.Drawing.Point(25, 563)
        Me.cmdToolPref.Name = "cmdToolPref"
        Me.cmdToolPref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdToolPref.Size = New System.Drawing.Size(84, 32)
        Me.cmdToolPref.TabIndex = 8
        Me.cmdToolPref.Text = "ｻﾎﾟｰﾄﾂｰﾙ設定"
        Me.cmdToolPref.UseVisualStyleBackColor = False
        Me.EthSecPBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EthSecPBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.EthSecPBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EthSecPBtn.Location = New System.Drawing.Point(17, 236)
        Me.EthSecPBtn.Name = "EthSecPBtn"
        Me.EthSecPBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EthSecPBtn.Size = New System.Drawing.Size(103, 32)
        Me.EthSecPBtn.TabIndex = 6
        Me.EthSecPBtn.Text = "Ethernet通信" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PLC設定"
        Me.EthSecPBtn.UseVisualStyleBackColor = False
        Me.ToLnDmonPal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToLnDmonPal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ToLnDmonPal.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToLnDmonPal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToLnDmonPal.Location = New System.Drawing.Point(25, 525)
        Me.ToLnDmonPal.Name = "ToLnDmonPal"
        Me.ToLnDmonPal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToLnDmonPal.Size = New System.Drawing.Size(84, 32)
        Me.ToLnDmonPal.TabIndex = 7
        Me.ToLnDmonPal.Text = "受信ﾃﾞｰﾀ 監視設定"
        Me.ToLnDmonPal.UseVisualStyleBackColor = False
        Me.cmdMon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdMon.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMon.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdMon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMon.Location = New System.Drawing.Point(558, 6)
        Me.cmdMon.Name = "cmdMon"
        Me.cmdMon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMon.Size = New System.Drawing.Size(84, 32)
        Me.cmdMon.TabIndex = 2
        Me.cmdMon.Text = "ﾓﾆﾀ開始"
        Me.cmdMon.UseVisualStyleBackColor = False
        Me.ToLPalBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToLPalBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ToLPalBtn.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToLPalBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToLPalBtn.Location = New System.Drawing.Point(25, 90)
        Me.ToLPalBtn.Name = "ToLPalBtn"
        Me.ToLPalBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToLPalBtn.Size = New System.Drawing.Size(84, 24)
        Me.ToLPalBtn.TabIndex = 4
        Me.ToLPalBtn.Text = "多重設定"
        Me.ToLPalBtn.UseVisualStyleBackColor = False
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(140, 609)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(84, 32)
        Me.Command1.TabIndex = 9
        Me.Command1.Text = "ﾕﾆｯﾄ設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書込"
        Me.Command1.UseVisualStyleBackColor = False
        Me.DspTpComb.BackColor = System.Drawing.SystemColors.Window
        Me.DspTpComb.Cursor = System.Windows.Forms.Cursors.Default
        Me.DspTpComb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DspTpComb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DspTpComb.Location = New System.Drawing.Point(349, 30)
        Me.DspTpComb.Name = "DspTpComb"
        Me.DspTpComb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DspTpComb.Size = New System.Drawing.Size(184, 20)
        Me.DspTpComb.TabIndex = 0
        Me._IoBtUTx_0.AcceptsReturn = True
        Me._IoBtUTx_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._IoBtUTx_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.IoBtUTx.SetIndex(Me._IoBtUTx_0, CType(0, Short))
        Me._IoBtUTx_0.Location = New System.Drawing.Point(451, 110)
        Me._IoBtUTx_0.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me._IoBtUTx_0.MaxLength = 0
        Me._IoBtUTx_0.Name = "_IoBtUTx_0"
        Me._IoBtUTx_0.ReadOnly = True
        Me._IoBtUTx_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._IoBtUTx_0.Size = New System.Drawing.Size(35, 17)
        Me._IoBtUTx_0.TabIndex = 247
        Me._IoBtUTx_0.TabStop = False
        Me._IoBtUTx_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._IoBtUTx_1.AcceptsReturn = True
        Me._IoBtUTx_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._IoBtUTx_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._IoBtUTx_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._IoBtUTx_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._IoBtUTx_1.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
#End Region

End Class

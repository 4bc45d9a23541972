/*
 * Declares integer enumerations for alert levels, text animation, Arabic spelling and numerals,
 * window arrangement, table autofit, automatic macros and automatic versioning, each member
 * carrying an explicit value.
 */
using System.Runtime.InteropServices.ComTypes;
using VBIDE = Microsoft.Vbe.Interop;
using Office = Microsoft.Office.Core;

namespace word2002 {
    public enum WdAlertLevel {
        wdAlertsNone = 0,
        /// <summary>
        /// Listing order is not numeric order: the message-box level is -2 and all alerts -1, so
        /// numeric comparisons must not assume it.
        /// </summary>
        wdAlertsMessageBox = -2,
        wdAlertsAll = -1,
    }
    public enum WdAnimation {
        wdAnimationNone = 0,
        wdAnimationLasVegasLights = 1,
        wdAnimationBlinkingBackground = 2,
        wdAnimationSparkleText = 3,
        wdAnimationMarchingBlackAnts = 4,
        wdAnimationMarchingRedAnts = 5,
        wdAnimationShimmer = 6,
    }
    public enum WdAraSpeller {
        wdNone = 0,
        wdInitialAlef = 1,
        wdFinalYaa = 2,
        /// <summary>
        /// wdBoth is 3, the sum of the single options 1 and 2.
        /// </summary>
        wdBoth = 3,
    }
    public enum WdArabicNumeral {
        wdNumeralArabic = 0,
        wdNumeralHindi = 1,
        wdNumeralContext = 2,
        wdNumeralSystem = 3,
    }
    public enum WdArrangeStyle {
        wdTiled = 0,
        wdIcons = 1,
    }
    public enum WdAutoFitBehavior {
        wdAutoFitFixed = 0,
        wdAutoFitContent = 1,
        wdAutoFitWindow = 2,
    }
    public enum WdAutoMacros {
        wdAutoExec = 0,
        wdAutoNew = 1,
        wdAutoOpen = 2,
        wdAutoClose = 3,
        wdAutoExit = 4,
    }
    public enum WdAutoVersions {
        wdAutoVersionOff = 0,
        wdAutoVersionOnClose = 1,
    }
}

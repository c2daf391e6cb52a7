/*
 * Integer codes that cross the COM boundary, such as tagTB_MODE for the toolbar's Mode property,
 * so each explicit value must stay as it is.
 */
namespace HelpCenterTypeLib {
    public enum tagHS_MODE {

        HS_ALL = 0,

        HS_READ = 1,
    }

    public enum tagOPT_FONTSIZE {

        OPT_SMALL = 0,

        OPT_MEDIUM = 1,

        OPT_LARGE = 2,
    }

    public enum tagCN_STATUS {

        CN_NOTACTIVE = 0,

        CN_CHECKING = 1,

        CN_IDLE = 2,
    }

    /// <summary>
    /// Seven URL states, 0 through 6, kept apart from the three checker states above.
    /// </summary>
    public enum tagCN_URL_STATUS {

        CN_URL_INVALID = 0,

        CN_URL_NOTPROCESSED = 1,

        CN_URL_CHECKING = 2,

        CN_URL_MALFORMED = 3,

        CN_URL_ALIVE = 4,

        CN_URL_UNREACHABLE = 5,

        CN_URL_ABORTED = 6,
    }

    public enum tagTB_MODE {

        TB_ALL = 0,

        TB_SELECTED = 1,

        TB_NONE = 2,
    }
}

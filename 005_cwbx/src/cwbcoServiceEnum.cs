/*
 * Numbers the services with integers under a COM GUID so they can be passed across COM unchanged.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;
using System.Runtime.InteropServices;

namespace cwbx
{
    [Guid("B1EA2121-1A8F-11D2-849C-0004AC94E175")]
    public enum cwbcoServiceEnum
    {
        cwbcoServiceCentral = 1,
        cwbcoServiceNetFile = 2,
        cwbcoServiceNetPrint = 3,
        cwbcoServiceDatabase = 4,
        cwbcoServiceODBC = 5,
        cwbcoServiceDataQueues = 6,
        cwbcoServiceRemoteCmd = 7,
        cwbcoServiceSecurity = 8,
        cwbcoServiceDDM = 9,
        cwbcoServiceMAPI = 10,
        cwbcoServiceUSF = 11,
        cwbcoServiceWebAdmin = 12,
        cwbcoServiceTelnet = 13,
        cwbcoServiceMgmtCentral = 14,
        /// <summary>
        /// Any (100) and All (101) lie outside the 1–14 run of single services, so a check for 1
        /// through 14 excludes both.
        /// </summary>
        cwbcoServiceAny = 100,
        cwbcoServiceAll = 101
    }
}

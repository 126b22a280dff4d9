/*
 * Defines the prompt modes as integer values under a fixed COM GUID.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.Versioning;
using System.Runtime.InteropServices;

namespace cwbx
{
    [Guid("B1EA2122-1A8F-11D2-849C-0004AC94E175")]
    [TypeIdentifier("ad8d8ce0-15d3-11d2-849c-0004ac94e175", "cwbx.cwbcoPromptModeEnum")]
    public enum cwbcoPromptModeEnum
    {
        cwbcoPromptIfNecessary = 0,
        cwbcoPromptAlways = 1,
        cwbcoPromptNever = 2,
        /// <summary>
        /// This shares 0 with cwbcoPromptIfNecessary, so the two names cannot be told apart at run
        /// time.
        /// </summary>
        cwbcoPromptDefault = 0
    }
}

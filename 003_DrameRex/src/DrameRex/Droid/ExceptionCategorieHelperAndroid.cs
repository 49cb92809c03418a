/*
 * Sorts exceptions into app categories by matching text in the full exception output and by the
 * inner exception's Java type. An unreachable network is checked before timeouts, and anything
 * else falls back to Overig.
 */
using Android.Net;
using Java.Net;
using System;
using DrameRex;

namespace DrameRex.Droid
{
    class ExceptionCategorieHelperAndroid : IExceptionCategorieHelper
    {
        public ExceptionCategorieEnum GetCategorie(Exception ex)
        {
            // ToString includes nested exceptions and stack traces, so this text can match at any
            // depth.
            if (ex.ToString().Contains("Network is unreachable"))
                return ExceptionCategorieEnum.NoInternetConnection;

            if (ex.InnerException is Java.Net.SocketTimeoutException ||
                ex.ToString().Contains("failed to connect to "))
                return ExceptionCategorieEnum.TimeOutAanroep;

            return ExceptionCategorieEnum.Overig;
        }
    }
}

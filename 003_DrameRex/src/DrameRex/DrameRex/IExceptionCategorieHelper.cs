/*
 * Sorts an exception into one of three categories: no connection, time-out or other.
 */
using System;

namespace DrameRex
{
    public interface IExceptionCategorieHelper
    {
        ExceptionCategorieEnum GetCategorie(Exception ex);
    }

    public enum ExceptionCategorieEnum
    {
        NoInternetConnection,
        TimeOutAanroep,
        Overig,
    }
}

/*
 * Turns the current SqlDataReader row into a T. With several columns it fills a new T's properties
 * by column name, and with a single column it casts that value directly.
 */
using System;
using SqlServerStandIn;
using System.Reflection;

namespace CreaHeader_Light.Extensions
{
    public static class BaseManagerExtensions
    {
        public static T MapToObject<T>(this SqlDataReader reader)
        {
            T result;
            //Maps Object with SqlDataReader result
            if (reader.FieldCount > 1)
            {
                result = Activator.CreateInstance<T>();
                foreach (var pr in result.GetType().GetProperties())
                {
                    // Every public property of T needs a column with the same name, or the indexer
                    // throws. DBNull columns are skipped, so those properties keep their defaults.
                    if (!object.Equals(reader[pr.Name], System.DBNull.Value))
                    {
                        pr.SetValue(result, reader[pr.Name], null);
                    }
                }
            }
            else
            {
                //Returns just a single object from query
                var o = reader.GetValue(0);
                // A NULL value gives default(T), such as 0 for int. Otherwise the boxed value must
                // be exactly T, so an Int64 column read as int throws InvalidCastException.
                result = o is DBNull ? default(T) : (T)o;
            }

            return result;
        }
    }
}

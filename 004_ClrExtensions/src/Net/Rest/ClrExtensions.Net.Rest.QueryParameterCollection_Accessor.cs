/*
 * Lets tests call the AddRange method of QueryParameterCollection through reflection. A static
 * PrivateType bound to that type is created once. AttachShadow pairs a target object with it in a
 * PrivateObject, and the AddRange wrapper then invokes the target's method on that object, passing
 * the NameValueCollection through as given.
 */
namespace ClrExtensions.Net.Rest
{
    using System;
    using System.Collections.Specialized;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    
    /// <summary>
    ///Shadow class for ClrExtensions.Net.Rest.QueryParameterCollection
    ///</summary>
    [ShadowingAttribute(@"ClrExtensions.Net.Rest.QueryParameterCollection")]
    public class QueryParameterCollection_Accessor : BaseShadow
    {
        /// <summary>
        /// Set in the static constructor; AttachShadow needs it to build the PrivateObject that all
        /// instance calls go through.
        /// </summary>
        protected static PrivateType m_privateType;
        
        /// <summary>
        ///Initialize static members.
        ///</summary>
        static QueryParameterCollection_Accessor()
        {
            m_privateType = new PrivateType(@"ClrExtensions, Version=1.3.3214.3674, Culture=neutral, PublicKeyToken=null", @"ClrExtensions.Net.Rest.QueryParameterCollection");
        }
        
        /// <summary>
        ///Constructor.
        ///</summary>
        public QueryParameterCollection_Accessor(PrivateObject shadowed) : 
                base(shadowed)
        {
        }
        
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        /// <summary>
        ///AttachShadow.
        ///</summary>
        public static QueryParameterCollection_Accessor AttachShadow(object target)
        {
            // Later Invoke calls resolve members on the shadowed type against this target.
            return new QueryParameterCollection_Accessor(new PrivateObject(target, m_privateType));
        }
        
        /// <summary>
        ///AddRange
        ///</summary>
        [ShadowingAttribute("AddRange@1")]
        public void AddRange(NameValueCollection values)
        {
            System.Type[] parameterTypes = new System.Type[1];
            object[] arguments = new object[1];
            // Declaring the parameter type lets reflection select the one-argument AddRange
            // overload, so a null values argument is still passed through: the type array, not the
            // runtime argument, decides the lookup.
            parameterTypes[0] = typeof(System.Collections.Specialized.NameValueCollection);
            arguments[0] = values;
            this.m_privateObject.Invoke("AddRange", parameterTypes, arguments);
        }
    }
}

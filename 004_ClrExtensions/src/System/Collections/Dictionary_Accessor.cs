/*
 * Lets tests reach a two-key dictionary type in the ClrExtensions assembly through reflection, by
 * wrapping one of its instances and forwarding MakeKey, Add, the indexer setter, ContainsKey and
 * Remove to the target's members of the same names. The type is resolved once for each closed set
 * of TKey1, TKey2 and TValue. Each forwarder lists parameter types and argument values in the
 * target's order and unwraps any BaseShadow argument to its Target before the call. Static MakeKey
 * goes through m_privateType; the other forwarders go through the wrapped instance.
 */
namespace ClrExtensions.System.Collections
{
    using global::System;
    using global::System.Data;
    using global::System.Reflection;
    using Microsoft.VisualStudio.TestTools.UnitTesting;
    
    /// <summary>
    /// The backtick suffix is the CLR generic arity: three here, for two keys and a value.
    /// </summary>
    [ShadowingAttribute("ClrExtensions.System.Collections.Dictionary`3")]
    public class Dictionary_Accessor<TKey1, TKey2, TValue> : BaseShadow
    {
        
        /// <summary>
        /// Each closed generic form of this accessor gets its own copy of this field, filled by its
        /// own run of the static constructor.
        /// </summary>
        protected static PrivateType m_privateType;
        
        static Dictionary_Accessor()
        {
            string assemblyFullName = "ClrExtensions, Version=1.2.3201.341, Culture=neutral, PublicKeyToken=null";
            // The accessor's closed type is mapped through BaseShadow.GetTargetType, and the
            // FullName of the returned type is the name resolved in the assembly. An exception
            // here surfaces as a TypeInitializationException and leaves the class unusable for
            // those type arguments.
            m_privateType = new PrivateType(assemblyFullName, BaseShadow.GetTargetType(typeof(Dictionary_Accessor<,,>).MakeGenericType(typeof(TKey1), typeof(TKey2), typeof(TValue))).FullName);
        }
        
        /// <summary>
        /// The PrivateObject must already point at a target instance. BaseShadow keeps it for the
        /// instance forwarders.
        /// </summary>
        public Dictionary_Accessor(PrivateObject target) : 
                base(target)
        {
        }
        
        public static PrivateType ShadowedType
        {
            get
            {
                return m_privateType;
            }
        }
        
        public static Dictionary_Accessor<TKey1, TKey2, TValue> AttachShadow(object target)
        {
            // The PrivateObject is built with m_privateType, so member lookups use the resolved
            // dictionary type.
            return new Dictionary_Accessor<TKey1, TKey2, TValue>(new PrivateObject(target, m_privateType));
        }
        
        [ShadowingAttribute("MakeKey@2")]
        public static Tuple<TKey1, TKey2> MakeKey(TKey1 key1, TKey2 key2)
        {
            // The declared types are kept separately from the values, so a null key still selects
            // the two-key MakeKey.
            Type[] argumentTypes = new Type[2];
            object[] arguments = new object[2];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            arguments[0] = ((object)(key1));
            // A null key is passed on as null. A key that is itself a BaseShadow is replaced by
            // its Target before the call.
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            object result = m_privateType.InvokeStatic("MakeKey", argumentTypes, arguments);
            // The result is wrapped through the return type's static AttachShadow only when that
            // type derives from BaseShadow. Otherwise it is returned unchanged.
            Type returnType = typeof(Tuple<TKey1, TKey2>);
            if (returnType.IsSubclassOf(typeof(BaseShadow)))
            {
                MethodInfo attachShadow = returnType.GetMethod("AttachShadow");
                object[] shadowArguments = new object[] {
                        result};
                result = attachShadow.Invoke(null, shadowArguments);
            }
            // The cast throws InvalidCastException unless the target returns a Tuple<TKey1,
            // TKey2>.
            return ((Tuple<TKey1, TKey2>)(result));
        }
        
        [ShadowingAttribute("Add@3")]
        public void Add(TKey1 key1, TKey2 key2, TValue value)
        {
            Type[] argumentTypes = new Type[3];
            object[] arguments = new object[3];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            // The value's type goes last, giving the parameter order key1, key2, value.
            argumentTypes[2] = BaseShadow.GetTargetType(typeof(TValue));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            arguments[2] = ((object)(value));
            if ((arguments[2] != null))
            {
                BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                if ((arguments[2] is BaseShadow))
                {
                    arguments[2] = argumentAsShadow1.Target;
                }
                else
                {
                    arguments[2] = arguments[2];
                }
            }
            // Invoke selects Add on the wrapped instance by name and by the three argument types,
            // and any return value is discarded.
            m_privateObject.Invoke("Add", argumentTypes, arguments);
        }
        
        [ShadowingAttribute("Item")]
        public TValue this[TKey1 key1, TKey2 key2]
        {
            [ShadowingAttribute("set_Item@3")]
            set
            {
                Type[] argumentTypes = new Type[3];
                object[] arguments = new object[3];
                argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
                argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
                argumentTypes[2] = BaseShadow.GetTargetType(typeof(TValue));
                arguments[0] = ((object)(key1));
                if ((arguments[0] != null))
                {
                    BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                    if ((arguments[0] is BaseShadow))
                    {
                        arguments[0] = argumentAsShadow.Target;
                    }
                    else
                    {
                        arguments[0] = arguments[0];
                    }
                }
                arguments[1] = ((object)(key2));
                if ((arguments[1] != null))
                {
                    BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                    if ((arguments[1] is BaseShadow))
                    {
                        arguments[1] = argumentAsShadow0.Target;
                    }
                    else
                    {
                        arguments[1] = arguments[1];
                    }
                }
                arguments[2] = ((object)(value));
                if ((arguments[2] != null))
                {
                    BaseShadow argumentAsShadow1 = (arguments[2] as BaseShadow);
                    if ((arguments[2] is BaseShadow))
                    {
                        arguments[2] = argumentAsShadow1.Target;
                    }
                    else
                    {
                        arguments[2] = arguments[2];
                    }
                }
                m_privateObject.Invoke("set_Item", argumentTypes, arguments);
            }
        }
        
        [ShadowingAttribute("ContainsKey@2")]
        public bool ContainsKey(TKey1 key1, TKey2 key2)
        {
            Type[] argumentTypes = new Type[2];
            object[] arguments = new object[2];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            // The boxed result is unboxed to bool, so the target method must return a bool.
            return ((bool)(m_privateObject.Invoke("ContainsKey", argumentTypes, arguments)));
        }
        
        [ShadowingAttribute("Remove@2")]
        public bool Remove(TKey1 key1, TKey2 key2)
        {
            Type[] argumentTypes = new Type[2];
            object[] arguments = new object[2];
            argumentTypes[0] = BaseShadow.GetTargetType(typeof(TKey1));
            argumentTypes[1] = BaseShadow.GetTargetType(typeof(TKey2));
            arguments[0] = ((object)(key1));
            if ((arguments[0] != null))
            {
                BaseShadow argumentAsShadow = (arguments[0] as BaseShadow);
                if ((arguments[0] is BaseShadow))
                {
                    arguments[0] = argumentAsShadow.Target;
                }
                else
                {
                    arguments[0] = arguments[0];
                }
            }
            arguments[1] = ((object)(key2));
            if ((arguments[1] != null))
            {
                BaseShadow argumentAsShadow0 = (arguments[1] as BaseShadow);
                if ((arguments[1] is BaseShadow))
                {
                    arguments[1] = argumentAsShadow0.Target;
                }
                else
                {
                    arguments[1] = arguments[1];
                }
            }
            return ((bool)(m_privateObject.Invoke("Remove", argumentTypes, arguments)));
        }
    }
}

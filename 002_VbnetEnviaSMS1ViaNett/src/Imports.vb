Imports System.Xml.Serialization

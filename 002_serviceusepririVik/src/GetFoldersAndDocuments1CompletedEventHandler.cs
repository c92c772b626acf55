namespace serviceuse.pririVik {
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42")]
    public delegate void GetFoldersAndDocuments1CompletedEventHandler(object sender, GetFoldersAndDocuments1CompletedEventArgs e);
}

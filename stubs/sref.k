Stand-in for sref.k, a file of the CE add-on tools that Generate bundles as "k"; blank otherwise.

# Placeholder script of the sample package that the download server stand-in serves.

/* Placeholder: the slide shows of the first page need this jQuery script; put it here to use them. */

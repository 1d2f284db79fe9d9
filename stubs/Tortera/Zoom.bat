#!/bin/sh
# Stand-in for the install scripts in D:\Tortera on the Windows PC; each other .bat here is a link to this one.
# It installs nothing: it records which script ran, by its own file name, in /tmp/Tortera.log.
echo "$(basename "$0")" >> /tmp/Tortera.log

#!/bin/sh
# Stand-in for the device's own programs in \Windows (Internet Explorer, Word, Calculator, the
# media player and the rest), which are not rebuilt here; each .exe beside this file links to it.
# It adds one line to the log, $DEVICE_LOG or else /tmp/DeviceApplication9-device.log: the name it
# was started under and its arguments. Then it exits.
echo "started $0 $*" >> "${DEVICE_LOG:-/tmp/DeviceApplication9-device.log}"
